' Builds and posts general-ledger accounting for funds. It looks up GL codes for transactions,
' positions and settlements, writes balanced manual journal rows and reverses them, and drives
' stored procedures that roll trial balances, cash FX average cost, fee accruals and distribution
' equalisation. The lookup methods fill instance fields, which callers then read back through the
' properties, so an instance holds only the codes from its last lookup. The fund FX transfer,
' distribution equalisation and fee accrual routines all post through CreateManualJournal, which
' checks list lengths, GL existence, blocked codes and balance before inserting rows stamped with
' a BCC value. Batch routines reverse earlier journals before posting fresh ones, and several wrap
' their work in a TransactionScope so that a failure undoes the whole batch.
Imports ValmeLor.FendarenCommon
Imports System.ServiceModel
Imports System.Transactions
Imports System.Data.SqlClient

Namespace RiskkSvc
''' <summary>
''' Instances are stateful: each lookup method overwrites the fields below and callers read them
''' back through the properties. A caller that needs two sets of codes at once must therefore use
''' two instances. Several routines here create their own ClassAccounting for posting or lookups,
''' which leaves the fields of the current instance as they were.
''' </summary>
Public Class ClassAccounting

#Region "Class/Modular Variables"
    ''' <summary>
    ''' GL code prefixes set by InitAccGLCode, both in the form 0-&lt;fund
    ''' prefix&gt;-&lt;currency&gt;-. FCGLPreFix uses the fund currency; SCGLPrefix uses the
    ''' settlement currency when one is given, else the stock currency.
    ''' </summary>
    Private SCGLPrefix As String
    Private FCGLPreFix As String

    ''' <summary>
    ''' Asset account type used as a lookup key. GetTranAccGLCode, GetMstAccGLCode and InitAccGLCode
    ''' each overwrite it.
    ''' </summary>
    Private Acc_AccType As String
    Private ReadOnly Acc_GLCurrency As String

    ''' <summary>
    ''' Transaction GL codes filled together by GetTranAccGLCode. When that lookup finds no row, all
    ''' twelve are reset to empty before the exception is thrown, so codes from an earlier call do
    ''' not outlive a failed one.
    ''' </summary>
    Private Acc_TranSCControl As String
    Private Acc_TranSCNetProceed As String
    Private Acc_TranProceed As String
    Private Acc_TranCapital As String
    Private Acc_TranTI As String
    Private Acc_TranGain As String
    Private Acc_TranAmortAccre As String
    Private Acc_TranPreAcq As String
    Private Acc_TranExpenses As String
    Private Acc_TranFXGnL As String
    Private Acc_TranDbCust As String
    Private Acc_TranCrCust As String

    ''' <summary>
    ''' Set by InitAccGLCode from the company FCAccFlag setting through GetFundCurrAccFlag.
    ''' </summary>
    Private Acc_FundCurrAccFlag As Boolean

    ''' <summary>
    ''' Master debit and credit GL code pairs filled by GetMstAccGLCode. RollGLCode reads them
    ''' through the AccMst properties to fill blank codes on position history rows. A failed lookup
    ''' clears all sixteen before throwing.
    ''' </summary>
    Private Acc_MstDrStockGain As String
    Private Acc_MstCrStockGain As String
    Private Acc_MstDrUnFXGain As String
    Private Acc_MstCrUnFXGain As String
    Private Acc_MstDrAccInt As String
    Private Acc_MstCrAccInt As String
    Private Acc_MstDrAmortAccre As String
    Private Acc_MstCrAmortAccre As String
    Private Acc_MstDrDiminution As String
    Private Acc_MstCrDiminution As String
    Private Acc_MstDrAccIntFx As String
    Private Acc_MstCrAccIntFx As String
    Private Acc_MstDrAmortAccreFX As String
    Private Acc_MstCrAmortAccreFX As String
    Private Acc_MstDrWTHTax As String
    Private Acc_MstCrWTHTax As String

    ''' <summary>
    ''' Settlement GL codes filled as a set by GetSettAccGLCode and cleared together when no row is
    ''' found.
    ''' </summary>
    Private Acc_SettBankGL As String
    Private Acc_SettFXGainsGL As String
    Private Acc_SettGL As String
    Private Acc_SettCostGL As String

    Private TB_sErrMsg As String
    Private TB_sSODEOD As String
    Private TB_iBarRow As Integer

    ''' <summary>
    ''' CFX_sErrMsg holds the latest SQL Server info message raised while EODGenCashFXAvgCost runs.
    ''' Nothing in this class clears it, so it carries over between calls on the same instance, and
    ''' RollCashFXAvgCost returns it as its warning.
    ''' </summary>
    Private CFX_sErrMsg As String
    Private CFX_sSODEOD As String
    Private CFX_iBarRow As Integer

    Private AF_sErrMsg As String
    Private AF_sSODEOD As String
    Private AF_iBarRow As Integer

#End Region

#Region "Class/Modular Properties"
    ''' <summary>
    ''' These properties pass straight through to the fields. Their values mean something only after
    ''' the matching lookup has run on the same instance, and setting one writes nothing to the
    ''' database.
    ''' </summary>
    Public Property AccTranSCControl() As String
        Get
            Return Acc_TranSCControl
        End Get
        Set(value As String)
            Acc_TranSCControl = value
        End Set
    End Property

    Public Property AccTranSCNetProceed() As String
        Get
            Return Acc_TranSCNetProceed
        End Get
        Set(value As String)
            Acc_TranSCNetProceed = value
        End Set
    End Property

    Public Property AccTranProceed() As String
        Get
            Return Acc_TranProceed
        End Get
        Set(value As String)
            Acc_TranProceed = value
        End Set
    End Property

    Public Property AccTranCapital() As String
        Get
            Return Acc_TranCapital
        End Get
        Set(value As String)
            Acc_TranCapital = value
        End Set
    End Property

    Public Property AccTranTI() As String
        Get
            Return Acc_TranTI
        End Get
        Set(value As String)
            Acc_TranTI = value
        End Set
    End Property

    Public Property AccTranGain() As String
        Get
            Return Acc_TranGain
        End Get
        Set(value As String)
            Acc_TranGain = value
        End Set
    End Property

    Public Property AccTranAmortAccre() As String
        Get
            Return Acc_TranAmortAccre
        End Get
        Set(value As String)
            Acc_TranAmortAccre = value
        End Set
    End Property

    Public Property AccTranPreAcq() As String
        Get
            Return Acc_TranPreAcq
        End Get
        Set(value As String)
            Acc_TranPreAcq = value
        End Set
    End Property

    Public Property AccTranExpenses() As String
        Get
            Return Acc_TranExpenses
        End Get
        Set(value As String)
            Acc_TranExpenses = value
        End Set
    End Property

    Public Property AccTranFXGnL() As String
        Get
            Return Acc_TranFXGnL
        End Get
        Set(value As String)
            Acc_TranFXGnL = value
        End Set
    End Property

    Property AccTranDbCust() As String
        Get
            Return Acc_TranDbCust
        End Get
        Set(value As String)
            Acc_TranDbCust = value
        End Set
    End Property
    Property AccTranCrCust() As String
        Get
            Return Acc_TranCrCust
        End Get
        Set(value As String)
            Acc_TranCrCust = value
        End Set
    End Property

    Public Property AccFundCurrAccFlag() As Boolean
        Get
            Return Acc_FundCurrAccFlag
        End Get
        Set(value As Boolean)
            Acc_FundCurrAccFlag = value
        End Set
    End Property

    Public Property AccMstDrStockGain() As String
        Get
            Return Acc_MstDrStockGain
        End Get
        Set(value As String)
            Acc_MstDrStockGain = value
        End Set
    End Property

    Public Property AccMstCrStockGain() As String
        Get
            Return Acc_MstCrStockGain
        End Get
        Set(value As String)
            Acc_MstCrStockGain = value
        End Set
    End Property

    Public Property AccMstDrUnFXGain() As String
        Get
            Return Acc_MstDrUnFXGain
        End Get
        Set(value As String)
            Acc_MstDrUnFXGain = value
        End Set
    End Property

    Public Property AccMstCrUnFXGain() As String
        Get
            Return Acc_MstCrUnFXGain
        End Get
        Set(value As String)
            Acc_MstCrUnFXGain = value
        End Set
    End Property

    Public Property AccMstDrAccInt() As String
        Get
            Return Acc_MstDrAccInt
        End Get
        Set(value As String)
            Acc_MstDrAccInt = value
        End Set
    End Property

    Public Property AccMstCrAccInt() As String
        Get
            Return Acc_MstCrAccInt
        End Get
        Set(value As String)
            Acc_MstCrAccInt = value
        End Set
    End Property

    Public Property AccMstDrAmortAccre() As String
        Get
            Return Acc_MstDrAmortAccre
        End Get
        Set(value As String)
            Acc_MstDrAmortAccre = value
        End Set
    End Property

    Public Property AccMstCrAmortAccre() As String
        Get
            Return Acc_MstCrAmortAccre
        End Get
        Set(value As String)
            Acc_MstCrAmortAccre = value
        End Set
    End Property

    Public Property AccMstDrDiminution() As String
        Get
            Return Acc_MstDrDiminution
        End Get
        Set(value As String)
            Acc_MstDrDiminution = value
        End Set
    End Property

    Public Property AccMstCrDiminution() As String
        Get
            Return Acc_MstCrDiminution
        End Get
        Set(value As String)
            Acc_MstCrDiminution = value
        End Set
    End Property

    Public Property AccMstDrAccIntFx() As String
        Get
            Return Acc_MstDrAccIntFx
        End Get
        Set(value As String)
            Acc_MstDrAccIntFx = value
        End Set
    End Property

    Public Property AccMstCrAccIntFx() As String
        Get
            Return Acc_MstCrAccIntFx
        End Get
        Set(value As String)
            Acc_MstCrAccIntFx = value
        End Set
    End Property

    Public Property AccMstDrAmortAccreFX() As String
        Get
            Return Acc_MstDrAmortAccreFX
        End Get
        Set(value As String)
            Acc_MstDrAmortAccreFX = value
        End Set
    End Property

    Public Property AccMstCrAmortAccreFX() As String
        Get
            Return Acc_MstCrAmortAccreFX
        End Get
        Set(value As String)
            Acc_MstCrAmortAccreFX = value
        End Set
    End Property

    Public Property AccMstDrWTHTax() As String
        Get
            Return Acc_MstDrWTHTax
        End Get
        Set(value As String)
            Acc_MstDrWTHTax = value
        End Set
    End Property

    Public Property AccMstCrWTHTax() As String
        Get
            Return Acc_MstCrWTHTax
        End Get
        Set(value As String)
            Acc_MstCrWTHTax = value
        End Set
    End Property

    Public Property AccSettBankGL() As String
        Get
            Return Acc_SettBankGL
        End Get
        Set(value As String)
            Acc_SettBankGL = value
        End Set
    End Property

    Public Property AccSettFXGainsGL() As String
        Get
            Return Acc_SettFXGainsGL
        End Get
        Set(value As String)
            Acc_SettFXGainsGL = value
        End Set
    End Property

    Public Property AccSettGL() As String
        Get
            Return Acc_SettGL
        End Get
        Set(value As String)
            Acc_SettGL = value
        End Set
    End Property

    Public Property AccSettCostGL() As String
        Get
            Return Acc_SettCostGL
        End Get
        Set(value As String)
            Acc_SettCostGL = value
        End Set
    End Property

#End Region

#Region "Class/Modular Function/Sub"

    'This function will get account type, currency flag and GL prefix
    Private Sub InitAccGLCode(v_sStockCode As String, v_sFundCode As String, Optional ByVal ov_sSettCurr As String = "")


        ' Blank or whitespace-only codes are rejected first because every lookup below keys on
        ' them. VB Trim turns Nothing into an empty string, so Nothing is rejected the same way.
        If Trim(v_sStockCode) = "" Then Throw New Exception("Pass in Stock Code is Null")
        If Trim(v_sFundCode) = "" Then Throw New Exception("Pass in Fund Code is Null")

        ' GetAccType throws when the stock is not in the security table, so no prefix is computed
        ' for an unknown stock.
        Acc_AccType = GetAccType(v_sStockCode)

        Acc_FundCurrAccFlag = GetFundCurrAccFlag()

        ' Example: a fund whose FundPrefix is ABC and whose currency is USD gets FCGLPreFix =
        ' 0-ABC-USD-.
        FCGLPreFix = GetGLPrefix(v_sFundCode, GetFundCurrency(v_sFundCode))

        ' A supplied settlement currency replaces the stock currency. IIf evaluates both of its
        ' arguments, so GetStockCurrency is still called when ov_sSettCurr is given, and that
        ' lookup must succeed either way.
        SCGLPrefix = GetGLPrefix(v_sFundCode, IIf(ov_sSettCurr = "", GetStockCurrency(v_sStockCode), ov_sSettCurr).ToString())

    End Sub

    'To get the transacting accounting data
    Public Function GetTranAccGLCode(ByVal v_dSCNetProceed As Double, ByVal v_dValueAmortAccre As Double, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTranCode As String, ByVal v_sInvType As String, Optional ByVal ov_sRoundCurr As String = Nothing, Optional ByVal ov_sSettleCurr As String = Nothing, Optional ByVal ov_sAccType As String = Nothing) As String
        ' Only the transaction code is checked here; the fund and stock codes go to the database
        ' function as they are.
        If Trim(v_sTranCode) = "" Then Throw New Exception("Pass in Transaction Code is Null")

        ' Nothing becomes an empty account type for the database function and a supplied value is
        ' passed through. Either way, the field is replaced by the type the function returns.
        If ov_sAccType Is Nothing Then
            Acc_AccType = ""
        Else
            Acc_AccType = ov_sAccType
        End If

        ' The optional currencies are turned from Nothing into empty strings, so the adapter
        ' always receives strings for them.
        If ov_sRoundCurr Is Nothing Then
            ov_sRoundCurr = ""
        End If

        If ov_sSettleCurr Is Nothing Then
            ov_sSettleCurr = ""
        End If

        ' Each lookup in this class creates a typed adapter and gives it a connection from
        ' GetConnection before querying.
        Dim oAdp As New dsSDFAccountingTableAdapters.fn_GetTrnAccGLCodeTableAdapter
        Dim oDS As New dsSDFAccounting.fn_GetTrnAccGLCodeDataTable

        oAdp.Connection = GetConnection()

        ' The argument order differs from this method's own: fund, stock, transaction code,
        ' account type, amortisation value, net proceeds, investment type, settlement currency,
        ' rounding currency.
        oDS = oAdp.GetTrnAccGLCode(v_sFundCode, v_sStockCode, v_sTranCode, Acc_AccType, v_dValueAmortAccre, v_dSCNetProceed, v_sInvType, ov_sSettleCurr, ov_sRoundCurr)
        ' Only the first returned row is used; any further rows are ignored.
        If oDS.Count > 0 Then
            With oDS(0)
                Acc_TranSCControl = .Acc_TranSCControl
                Acc_TranSCNetProceed = .Acc_TranSCNetProceed
                Acc_TranProceed = .Acc_TranProceed
                Acc_TranCapital = .Acc_TranCapital
                Acc_TranTI = .Acc_TranTI
                Acc_TranGain = .Acc_TranGain
                Acc_TranAmortAccre = .Acc_TranAmortAccre
                Acc_TranPreAcq = .Acc_TranPreAcq
                Acc_TranExpenses = .Acc_TranExpenses
                Acc_TranFXGnL = .Acc_TranFXGnL
                Acc_TranDbCust = .Acc_TranDbCust
                Acc_TranCrCust = .Acc_TranCrCust
                ' The account type is overwritten with the value from the result row. The return
                ' value therefore reflects the database's answer even when ov_sAccType was passed
                ' in.
                Acc_AccType = .qAssestAccType
            End With
            Return Acc_AccType
        Else
            ' Clearing before the throw means a caller that catches the exception and still reads
            ' the properties sees empty codes, not those left by an earlier call.
            Acc_TranSCControl = "" : Acc_TranSCNetProceed = "" : Acc_TranProceed = ""
            Acc_TranCapital = "" : Acc_TranTI = "" : Acc_TranGain = ""
            Acc_TranAmortAccre = "" : Acc_TranPreAcq = "" : Acc_TranExpenses = "" : Acc_TranFXGnL = ""
            Acc_TranDbCust = "" : Acc_TranCrCust = ""
            Throw New Exception("Unable to Get Transaction GL Code For : " & v_sFundCode & "," & v_sStockCode)
        End If
    End Function

    'To get the master accounting data
    Public Function GetMstAccGLCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dValueAmortAccre As Double, ByVal v_iValFlag As Integer, Optional ByVal v_qInvType As String = "FVTPL") As String

        ' Unlike GetTranAccGLCode, the account type always comes from the security record here.
        ' GetAccType throws for an unknown stock before any master lookup runs.
        Acc_AccType = GetAccType(v_sStockCode)


        Dim oAdp As New dsSDFAccountingTableAdapters.fn_GetMstAccGLCodeTableAdapter
        Dim oDS As New dsSDFAccounting.fn_GetMstAccGLCodeDataTable
        oAdp.Connection = GetConnection()

        ' The amortisation value and v_iValFlag go straight to the database function, which
        ' chooses the code pairs. The investment type defaults to FVTPL.
        oDS = oAdp.GetMstAccGLCode(v_sFundCode, Acc_AccType, v_dValueAmortAccre, v_iValFlag, v_qInvType)
        If oDS.Count > 0 Then
            Acc_MstDrStockGain = oDS(0).Acc_MstDrStockGain
            Acc_MstCrStockGain = oDS(0).Acc_MstCrStockGain
            Acc_MstDrUnFXGain = oDS(0).Acc_MstDrUnFXGain
            Acc_MstCrUnFXGain = oDS(0).Acc_MstCrUnFXGain
            Acc_MstDrAccInt = oDS(0).Acc_MstDrAccInt
            Acc_MstCrAccInt = oDS(0).Acc_MstCrAccInt
            Acc_MstDrAmortAccre = oDS(0).Acc_MstDrAmortAccre
            Acc_MstCrAmortAccre = oDS(0).Acc_MstCrAmortAccre
            Acc_MstDrDiminution = oDS(0).Acc_MstDrDiminution
            Acc_MstCrDiminution = oDS(0).Acc_MstCrDiminution
            Acc_MstDrAccIntFx = oDS(0).Acc_MstDrAccIntFx
            Acc_MstCrAccIntFx = oDS(0).Acc_MstCrAccIntFx
            Acc_MstDrAmortAccreFX = oDS(0).Acc_MstDrAmortAccreFX
            Acc_MstCrAmortAccreFX = oDS(0).Acc_MstCrAmortAccreFX
            Acc_MstDrWTHTax = oDS(0).Acc_MstDrWTHTax
            Acc_MstCrWTHTax = oDS(0).Acc_MstCrWTHTax

            ' The method returns the result row's account type and leaves Acc_AccType as it was
            ' read from the security table.
            Return oDS(0).qAssetAccType

        Else
            Acc_MstDrStockGain = "" : Acc_MstCrStockGain = ""
            Acc_MstDrUnFXGain = "" : Acc_MstCrUnFXGain = ""
            Acc_MstDrAccInt = "" : Acc_MstCrAccInt = ""
            Acc_MstDrAmortAccre = "" : Acc_MstCrAmortAccre = ""
            Acc_MstDrDiminution = "" : Acc_MstCrDiminution = ""
            Acc_MstDrAccIntFx = "" : Acc_MstCrAccIntFx = ""
            Acc_MstDrAmortAccreFX = "" : Acc_MstCrAmortAccreFX = ""
            Acc_MstDrWTHTax = "" : Acc_MstCrWTHTax = ""

            Throw New Exception("Unable to Get Master GL Code For : " & v_sFundCode & "," & v_sStockCode)
        End If

    End Function

    'To Get the Settlement Accounting data based on the bank account
    Public Sub GetSettAccGLCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sBankAccNo As String, ByVal v_sInvType As String, Optional ByVal ov_sSettCurr As String = "")
        ' Looks up the four settlement GL codes for a fund, stock, bank account and investment
        ' type. An omitted settlement currency is sent as an empty string.
        Dim oAdp As New dsSDFAccountingTableAdapters.fn_GetSettAccGLCodeTableAdapter
        Dim oDS As New dsSDFAccounting.fn_GetSettAccGLCodeDataTable
        oAdp.Connection = GetConnection()

        oDS = oAdp.GetSettAccGLCode(v_sFundCode, v_sStockCode, v_sBankAccNo, v_sInvType, ov_sSettCurr)

        ' Only the first matching row supplies the codes.
        If oDS.Count > 0 Then

            Acc_SettBankGL = oDS(0).Acc_SettBankGL
            Acc_SettFXGainsGL = oDS(0).Acc_SettFXGainsGL
            Acc_SettGL = oDS(0).Acc_SettGL
            Acc_SettCostGL = oDS(0).Acc_SettCostGL
        Else
            ' The codes are cleared before the throw, and the message names only the bank account
            ' number.
            Acc_SettBankGL = "" : Acc_SettFXGainsGL = ""
            Acc_SettGL = "" : Acc_SettCostGL = ""

            Throw New Exception("Unable to Get Settlement GL Code with Bank AccountNo = " & v_sBankAccNo)
        End If

    End Sub

    'To get just the Bank GL Code
    Public Function GetBankGLCode(ByVal v_sBankAccNo As String) As String
        ' Nothing and whitespace-only account numbers both fail here, because VB Trim turns them
        ' into an empty string.
        If Trim(v_sBankAccNo) = "" Then Throw New Exception("Bank Account No Not Specify")
        Dim oAdp As New dsSDFAccountingTableAdapters.paaDORDAVIOBankAccountSdfSelectBankGLTableAdapter
        Dim oDR As dsSDFAccounting.paaDORDAVIOBankAccountSdfSelectBankGLDataTable

        oDR = New dsSDFAccounting.paaDORDAVIOBankAccountSdfSelectBankGLDataTable
        oAdp.Connection = GetConnection()
        oDR = oAdp.GetData(v_sBankAccNo)
        ' When several rows match, the BankGL of the first one is returned.
        If oDR.Count = 0 Then Throw New Exception("Unable to Get Bank GL Code with Bank AccountNo = " & v_sBankAccNo)
        Return oDR(0).BankGL
    End Function

    Public Function GetFundCurrAccFlag() As Boolean
        ' The comparison is exact and case-sensitive: a setting of TRUE gives True, while True,
        ' true or any other value gives False.
        If GetSetting(g_CompanyID, "FCAccFlag") = "TRUE" Then
            Return True
        Else
            Return False
        End If
    End Function

    'To get the account type for GL Code
    Public Function GetAccType(ByVal v_sStockCode As String) As String
        Dim oAdp As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim oDS As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        oAdp.Connection = GetConnection()

        ' Returns the account type of the first matching security. A missing stock code throws
        ' instead of returning an empty string.
        oDS = oAdp.GetDataByStockCode(v_sStockCode)
        If oDS.Count > 0 Then
            Return oDS(0).qAssetAccType
        Else
            Throw New Exception("Unable to Get Account Type For : " & v_sStockCode)
        End If
    End Function

    'To get the GL prefix for fund and currency
    Private Function GetGLPrefix(ByVal v_sFundCode As String, v_sGLCurrency As String) As String
        Dim oAdp As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim oDS As New dsSDFTran.aaDORDAVIOFundSdfDataTable
        oAdp.Connection = GetConnection()

        oDS = oAdp.GetDataByCode(v_sFundCode)
        If oDS.Count > 0 Then
            ' Example: FundPrefix ABC with currency USD gives 0-ABC-USD-, ready for an account
            ' suffix to be appended. The currency itself is not checked here.
            Return "0-" & oDS(0).FundPrefix & "-" & v_sGLCurrency & "-"
        Else
            Throw New Exception("Unable to Get GL Prefix for Fund : " & v_sFundCode)
        End If
    End Function

#End Region

#Region "Manual Journal Entry"
    ' Last Update: 02-Aug-2021
    '
    ' - 02-Aug-2021 : Put checking for Debit/Credit not exist in GL Code Table (Block GL not checking)
    '
    Public Function CreateManualJournal(ByVal v_sFundCode As String,
                                        ByVal v_dtAccDate As Date,
                                        ByVal v_sCurrencyCode As String,
                                        ByVal v_iUnitPricingFlag As Integer,
                                        ByVal v_sApprovalStat As String,
                                        ByVal v_alDBDescription As ArrayList,
                                        ByVal v_alCRDescription As ArrayList,
                                        ByVal v_alDebitGLCode As ArrayList,
                                        ByVal v_alCreditGLCode As ArrayList,
                                        ByVal v_alDebitAmt As ArrayList,
                                        ByVal v_alCreditAmt As ArrayList,
                                        ByVal v_alDebitAssetAccType As ArrayList,
                                        ByVal v_alCreditAssetAccType As ArrayList,
                                        ByRef r_sJournalID As String,
                                        Optional ByVal ov_bOvrGLCode As Boolean = False,
                                        Optional ByVal ov_alOvrDebitGLCode As ArrayList = Nothing,
                                        Optional ByVal ov_alOvrCreditGLCode As ArrayList = Nothing,
                                        Optional ByVal ov_bCheckBlockGL As Boolean = True,
                                        Optional ByVal ov_sTrialBalRef As String = "") As Boolean

        ' Posts one journal. Debit lines are stored as positive amounts and credit lines as
        ' negative ones, and every row shares one JournalID. Returns True when the rows are
        ' written or when both GL lists are empty. Every validation failure throws before any
        ' journal row is saved.
        Dim bStatus As Boolean = False

        Dim dtManJou As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim drManJou As DsProGenBo.BoDORDAVIOManualJournalTrnRow

        Dim oAdp As DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim odtManJou As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable

        Dim ii As Integer = 0
        Dim iDebitCount As Integer = 0
        Dim iCreditCount As Integer = 0
        Dim iDebitAmtCount As Integer = 0
        Dim iCreditAmtCount As Integer = 0
        Dim iDebitDescCount As Integer = 0
        Dim iCreditDescCount As Integer = 0
        Dim jj As Integer = 0
        Dim i_sFundPrefix As String
        Dim sGLCode As String

        Dim iAccCnt As Integer = 0
        Dim dBCC As Double = 0.0 ' checking for balance count

        ' The company ID is read once from the global and used for every run number drawn below.
        Dim sCompanyID As String = g_CompanyID


        ' A caller-supplied JournalID lets several calls add lines to one journal. An empty one
        ' gets a new JV run number, which is handed back through r_sJournalID. The number is drawn
        ' even when the lists later turn out to be empty.
        If r_sJournalID = "" Then
            r_sJournalID = RiskkRunNo(sCompanyID, "JV")
        End If


        ' Each count is Count - 1, the last index, so an empty list gives -1. Example: 2 debits
        ' and 1 credit give iDebitCount 1 and iCreditCount 0.
        iDebitCount = v_alDebitGLCode.Count - 1
        iCreditCount = v_alCreditGLCode.Count - 1
        iDebitAmtCount = v_alDebitAmt.Count - 1
        iCreditAmtCount = v_alCreditAmt.Count - 1
        iDebitDescCount = v_alDBDescription.Count - 1
        iCreditDescCount = v_alCRDescription.Count - 1

        ' Adding 2 restores the true number of lines: with 2 debits and 1 credit, 1 + 0 + 2 = 3.
        ' The total is 0 only when both GL lists are empty, which the next branch treats as
        ' success with nothing to post.
        iAccCnt = iDebitCount + iCreditCount + 2

        If iAccCnt = 0 Then
            bStatus = True
        Else
            ' On each side, the GL, amount and description lists must be the same length, because
            ' the posting loops index all three with one counter. The asset type lists and
            ' override lists are not checked, so they must be at least as long as the GL list on
            ' their side.
            If iDebitCount <> iDebitAmtCount Then Throw New Exception("Debit GL Code and Debit Amount COUNT Not Match")
            If iDebitCount <> iDebitDescCount Then Throw New Exception("Debit GL Code and Debit Description COUNT Not Match")
            If iCreditCount <> iCreditAmtCount Then Throw New Exception("Credit GL Code and Credit Amount COUNT Not Match")
            If iCreditCount <> iCreditDescCount Then Throw New Exception("Credit GL Code and Credit Description COUNT Not Match")
            ' The currency must exist, since it becomes part of each built GL code and fills each
            ' row's currency column.
            If CheckCurrencyCnt(v_sCurrencyCode) = 0 Then Throw New Exception("Invalid Currency Code - " & v_sCurrencyCode)


            'Begin Check GL Code Exist in Table And Block GL Detection Begin
            Dim sGLCodeEx As String = ""
            Dim sDrGLCodeEx As String = ""
            Dim sCrGLCodeEx As String = ""
            Dim sTrxGLCode As String = ""
            Dim alTrxGLCode As New ArrayList
            Dim iGLCodeCnt As Integer = 0

            ' Builds a sorted list of distinct GL codes from both sides. BinarySearch works only
            ' on a sorted list, which is why the list is sorted again after each element. A code
            ' already present returns a non-negative index and is skipped. Example: debits B, A
            ' and credit A give the list A, B.
            For Each s_GLCode In v_alDebitGLCode
                sDrGLCodeEx = s_GLCode
                If alTrxGLCode.BinarySearch(sDrGLCodeEx) < 0 Then
                    alTrxGLCode.Add(sDrGLCodeEx)
                End If
                alTrxGLCode.Sort()
            Next
            For Each s_GLCode In v_alCreditGLCode
                sCrGLCodeEx = s_GLCode
                If alTrxGLCode.BinarySearch(sCrGLCodeEx) < 0 Then
                    alTrxGLCode.Add(sCrGLCodeEx)
                End If
                alTrxGLCode.Sort()
            Next

            ' Joins the distinct codes with a pipe for the lookup, for example A|B, and counts
            ' them.
            For Each sGL As String In alTrxGLCode
                sTrxGLCode = sGL
                If sGLCodeEx = "" Then
                    sGLCodeEx = sTrxGLCode
                Else
                    sGLCodeEx = sGLCodeEx & "|" & sTrxGLCode
                End If
                iGLCodeCnt += 1
            Next

            Dim ds As dsSDFAccounting.pBoAAAGLChartSdfSelectRecCntBlockCntDataTable
            Dim da As New Global.RiskkSvc.dsSDFAccountingTableAdapters.pBoAAAGLChartSdfSelectRecCntBlockCntTableAdapter
            da.Connection = GetConnection()
            ' The lookup receives the plain GL codes, not the prefixed or override codes written
            ' to the rows. It returns how many of them exist and how many are blocked.
            ds = da.GetDataRecCntBlockCnt(sGLCodeEx)

            ' ds.Count is converted to Boolean, so any returned row counts as found.
            If ds.Count Then
                ' Every distinct code must exist. For example, if A|B is sent and GLCount comes
                ' back as 1, one code is missing and nothing is posted.
                If ds(0).GLCount <> alTrxGLCode.Count Then Throw New Exception(sGLCodeEx + Chr(13) + Chr(10) +
                                                                          "GL Code not Exist, Please Check. System Count : " + CStr(ds(0).GLCount) + ", Pass in Count : " + CStr(iAccCnt))
                'End Check GL Code Exist in Table And Block GL Detection End

                'Begin Block GL Detection Begin
                If ov_bCheckBlockGL Then
                    ' Block checking can be switched off per call. TransferRealFX turns it off,
                    ' while the other callers in this class keep the default of True.
                    If ds(0).BlockGLCount <> 0 Then Throw New Exception(sGLCodeEx + Chr(13) + Chr(10) +
                                                                   "Block GL Code Detected, Block Count :" + CStr(ds(0).BlockGLCount))
                End If
                'Begin Block GL Detection End
            Else
                Throw New Exception("GL Code Not Found " + sGLCodeEx)
            End If


            oAdp = New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
            oAdp.Connection = GetConnection()

            odtManJou = New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable

            ' The fund prefix is read once from the fund table and reused for every line on both
            ' sides.
            i_sFundPrefix = GetDesc("FundPrefix", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "")
            ' Debit lines. Without override, the GL code is prefix-currency followed by asset
            ' type, then a dash and the GL code: prefix F1, currency USD, asset type 100 and GL
            ' 200100 give F1-USD100-200100. With override, the caller's full code at the same
            ' index is used instead.
            For ii = 0 To iDebitCount
                If ov_bOvrGLCode = False Then
                    sGLCode = i_sFundPrefix & "-" & v_sCurrencyCode & CStr(v_alDebitAssetAccType(ii)) & "-" & CStr(v_alDebitGLCode(ii))
                Else
                    sGLCode = CStr(ov_alOvrDebitGLCode(ii))
                End If
                ' A zero amount aborts the whole journal, and the message names the GL code and
                ' description. CDec throws for a value that cannot be converted to Decimal.
                If CDec(v_alDebitAmt(ii)) = 0 Then Throw New Exception("Zero(0) Amount Not Allowed." & vbCrLf &
                                                                       "Debit GLCode : " & sGLCode & vbCrLf &
                                                                       "Description   : " & CStr(v_alDBDescription(ii)))
                drManJou = odtManJou.NewBoDORDAVIOManualJournalTrnRow()

                ' Each line gets its own MAN run number as its key.
                drManJou.GLKey = RiskkRunNo(sCompanyID, "MAN")
                drManJou.JournalID = r_sJournalID

                drManJou.GLCode = sGLCode

                drManJou.qFundCode = v_sFundCode
                drManJou.qCurrencyCode = v_sCurrencyCode
                drManJou.AccDate = v_dtAccDate
                drManJou.Description = v_alDBDescription(ii)
                ' Amounts are rounded to two decimals with Math.Round's default banker's rounding,
                ' so 10.125 becomes 10.12.
                drManJou.Amount = Math.Round(CDec(v_alDebitAmt(ii)), 2)
                drManJou.TrialBalanceRef = ov_sTrialBalRef
                drManJou.UnitPricingFlag = v_iUnitPricingFlag
                drManJou.ApprovalStatus = v_sApprovalStat
                ' The approval time and the key-in time both come from G_dtSysNow, and the
                ' approver is recorded as N/A.
                drManJou.AppDtTime = G_dtSysNow()
                drManJou.AppOrRejBy = "N/A"
                drManJou.KeyInDate = G_dtSysNow()
                ' The keying user comes from the WCF security context, so this must run inside a
                ' service operation where ServiceSecurityContext.Current is set.
                drManJou.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                drManJou.AutoPostFlag = 0

                ' The BCC value is computed from the finished row. It must come after the fund, GL
                ' code, date, amount and unit pricing flag are set.
                drManJou.BCC = MJWeKnowUDont(drManJou)

                ' Keeps a running total of the signed amounts, rounding at each step so it stays
                ' at two decimals. Example: debits of 150.25 and 49.75 with a credit of 200.00
                ' leave 0.
                dBCC = Math.Round(dBCC, 2) + CDbl(Math.Round(drManJou.Amount, 2))
                odtManJou.Rows.Add(drManJou)
                ' AcceptChanges followed by SetAdded leaves the row in the Added state, which is
                ' what makes the adapter's Update insert it.
                drManJou.AcceptChanges()
                drManJou.SetAdded()

            Next

            ' Credit lines follow the same rules as debit lines, but their amounts are stored
            ' negated.
            For jj = 0 To iCreditCount
                If ov_bOvrGLCode = False Then
                    sGLCode = i_sFundPrefix & "-" & v_sCurrencyCode & CStr(v_alCreditAssetAccType(jj)) & "-" & CStr(v_alCreditGLCode(jj))
                Else
                    sGLCode = CStr(ov_alOvrCreditGLCode(jj))
                End If
                If CDec(v_alCreditAmt(jj)) = 0 Then Throw New Exception("Zero(0) Amount Not Allowed." & vbCrLf &
                                                                       "Credit GLCode : " & sGLCode & vbCrLf &
                                                                       "Description   : " & CStr(v_alCRDescription(jj)))
                drManJou = odtManJou.NewBoDORDAVIOManualJournalTrnRow()
                drManJou.GLKey = RiskkRunNo(sCompanyID, "MAN")
                drManJou.JournalID = r_sJournalID
                drManJou.GLCode = sGLCode

                drManJou.qFundCode = v_sFundCode
                drManJou.qCurrencyCode = v_sCurrencyCode
                drManJou.AccDate = v_dtAccDate
                drManJou.Description = v_alCRDescription(jj)
                ' Example: a credit of 200.004 rounds to 200.00 and is stored as -200.00.
                drManJou.Amount = CDec(Math.Round(CDec(v_alCreditAmt(jj)), 2) * -1)
                drManJou.TrialBalanceRef = ov_sTrialBalRef
                drManJou.UnitPricingFlag = v_iUnitPricingFlag
                drManJou.ApprovalStatus = v_sApprovalStat
                drManJou.AppDtTime = G_dtSysNow()
                drManJou.AppOrRejBy = "N/A"
                drManJou.KeyInDate = G_dtSysNow()
                drManJou.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                drManJou.AutoPostFlag = 0

                drManJou.BCC = MJWeKnowUDont(drManJou)

                dBCC = Math.Round(dBCC, 2) + CDbl(Math.Round(drManJou.Amount, 2))
                odtManJou.Rows.Add(drManJou)
                drManJou.AcceptChanges()
                drManJou.SetAdded()
            Next

            ' Any non-zero net, even 0.01, aborts before saving. The message shows the difference
            ' and the first debit description.
            If dBCC <> 0 Then
                Throw New Exception("Amount Not Balance " + CStr(dBCC) + vbCrLf + CStr(v_alDBDescription(0)))
            End If

            ' All rows are inserted by a single Update call, made only after every check has
            ' passed.
            oAdp.Update(odtManJou)

            bStatus = True
        End If

        Return bStatus
    End Function


    ''' <summary>
    ''' Reverses each manual journal row of a fund whose accounting date range and unit pricing flag
    ''' match. The originals are given the negated flag, and a mirror row with the opposite amount
    ''' is added for each. r_lRec returns the number of originals found, and the method returns True
    ''' whether or not any were found. Example: with flag 2, both the originals and their reversals
    ''' end up with -2.
    ''' </summary>
    Public Function RevManualJournal(v_sFundCode As String,
                                     v_dtStartAccDate As Date,
                                     v_dtEndAccDate As Date,
                                     v_iUnitPricingFlag As Integer,
                                     ByRef r_lRec As Long) As Boolean

        Dim bStatus As Boolean = False

        Dim dtManJou As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim drManJou As DsProGenBo.BoDORDAVIOManualJournalTrnRow
        Dim oAdp As DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim odtManJou As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable


        oAdp = New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        oAdp.Connection = GetConnection()

        dtManJou = oAdp.GetDataByFundAccDateUPFlag(v_sFundCode, v_dtStartAccDate, v_dtEndAccDate, v_iUnitPricingFlag)
        r_lRec = dtManJou.Rows.Count

        If r_lRec > 0 Then

            ' Changing the flag on the fetched rows marks them as modified, so the final Update
            ' saves that change along with the inserts.
            For ii As Integer = 0 To dtManJou.Rows.Count - 1
                dtManJou(ii).UnitPricingFlag = -CShort(v_iUnitPricingFlag)
            Next

            ' odtManJou now refers to the same table as dtManJou; it is not a copy. The For bound
            ' is evaluated once before the loop starts, so reversal rows appended inside the loop
            ' are not themselves reversed.
            odtManJou = dtManJou

            For ii As Integer = 0 To odtManJou.Rows.Count - 1

                ' Each reversal keeps the original's JournalID, GL code, date and approval data.
                ' It gets a new MAN key, a [REVERSAL] description prefix, the negated amount, and
                ' the current user and time.
                drManJou = dtManJou.NewBoDORDAVIOManualJournalTrnRow
                drManJou.GLKey = RiskkRunNo(g_CompanyID, "MAN")
                drManJou.JournalID = odtManJou(ii).JournalID
                drManJou.GLCode = odtManJou(ii).GLCode

                drManJou.qFundCode = odtManJou(ii).qFundCode
                drManJou.qCurrencyCode = odtManJou(ii).qCurrencyCode
                drManJou.AccDate = odtManJou(ii).AccDate
                drManJou.Description = "[REVERSAL] " & odtManJou(ii).Description
                drManJou.Amount = odtManJou(ii).Amount * -1
                drManJou.TrialBalanceRef = odtManJou(ii).TrialBalanceRef
                drManJou.UnitPricingFlag = -CShort(v_iUnitPricingFlag)
                drManJou.ApprovalStatus = odtManJou(ii).ApprovalStatus
                drManJou.AppDtTime = odtManJou(ii).AppDtTime
                drManJou.AppOrRejBy = odtManJou(ii).AppOrRejBy
                drManJou.KeyInDate = G_dtSysNow()
                drManJou.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                drManJou.AutoPostFlag = odtManJou(ii).AutoPostFlag

                ' BCC is computed again for the reversal, because its amount and flag differ from
                ' the original's.
                drManJou.BCC = MJWeKnowUDont(drManJou)

                dtManJou.Rows.Add(drManJou)
            Next


            ' Steps through each calendar day using the OADate difference; a range from the 1st to
            ' the 3rd gives offsets 0, 1 and 2. For each date, the table, which now holds both
            ' originals and reversals, must sum to zero. A day with no rows gives DBNull and is
            ' skipped.
            For ii As Double = 0 To v_dtEndAccDate.ToOADate - v_dtStartAccDate.ToOADate
                If Not IsDBNull(dtManJou.Compute("Sum(Amount)", "AccDate = '" & CStr(CDate(v_dtStartAccDate.AddDays(ii))) & "'")) Then
                    If CDbl(dtManJou.Compute("Sum(Amount)", "AccDate = '" & CStr(CDate(v_dtStartAccDate.AddDays(ii))) & "'")) <> 0 Then Throw New Exception("Reverse manual journal for fund " & v_sFundCode & " dated " & CDate(v_dtStartAccDate.AddDays(ii)).ToString("dd-MMM-yyyy") & " for unit pricing flag = " & v_iUnitPricingFlag & "- Amount not balance")

                End If
            Next

            ' One Update saves the re-flagged originals and inserts the reversals.
            oAdp.Update(dtManJou)
        End If

        bStatus = True

        Return bStatus

    End Function

    ''' <summary>
    ''' Reverses every manual journal row that carries a given trial balance reference. Each
    ''' original's own flag is negated, so rows with different flags stay distinct, and each
    ''' reversal is dated v_dtRevDate instead of the original date. A non-empty
    ''' v_sOvrTrialBalanceRef replaces the reference on the reversals only.
    ''' </summary>
    Public Function RevMJByTrialBalRef(v_sRefID As String,
                                     v_dtRevDate As Date,
                                     ByRef r_lRec As Long,
                                     Optional ByVal v_sOvrTrialBalanceRef As String = "") As Boolean

        Dim bStatus As Boolean = False
        Dim cTotalAmount As Object

        Dim dtManJou As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim drManJou As DsProGenBo.BoDORDAVIOManualJournalTrnRow
        Dim oAdp As DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim odtManJou As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable


        oAdp = New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        oAdp.Connection = GetConnection()

        dtManJou = oAdp.GetDataByTrialBalanceRef(v_sRefID)
        r_lRec = dtManJou.Rows.Count

        If r_lRec > 0 Then

            ' Each row's own flag is negated here: 1 becomes -1 and -1 becomes 1.
            For ii As Integer = 0 To dtManJou.Rows.Count - 1
                dtManJou(ii).UnitPricingFlag = -dtManJou(ii).UnitPricingFlag
            Next

            ' odtManJou refers to the same table as dtManJou. The loop bound is fixed before rows
            ' are appended, so only the originals are reversed.
            odtManJou = dtManJou

            For ii As Integer = 0 To odtManJou.Rows.Count - 1

                drManJou = dtManJou.NewBoDORDAVIOManualJournalTrnRow
                drManJou.GLKey = RiskkRunNo(g_CompanyID, "MAN")
                drManJou.JournalID = odtManJou(ii).JournalID
                drManJou.GLCode = odtManJou(ii).GLCode

                drManJou.qFundCode = odtManJou(ii).qFundCode
                drManJou.qCurrencyCode = odtManJou(ii).qCurrencyCode
                drManJou.AccDate = v_dtRevDate
                drManJou.Description = "[REVERSAL] " & odtManJou(ii).Description
                drManJou.Amount = odtManJou(ii).Amount * -1
                drManJou.TrialBalanceRef = IIf(v_sOvrTrialBalanceRef = "", odtManJou(ii).TrialBalanceRef, v_sOvrTrialBalanceRef)
                ' The reversal copies the original's flag, which has already been negated above.
                drManJou.UnitPricingFlag = odtManJou(ii).UnitPricingFlag
                drManJou.ApprovalStatus = odtManJou(ii).ApprovalStatus
                drManJou.AppDtTime = odtManJou(ii).AppDtTime
                drManJou.AppOrRejBy = odtManJou(ii).AppOrRejBy
                drManJou.KeyInDate = G_dtSysNow()
                drManJou.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                drManJou.AutoPostFlag = odtManJou(ii).AutoPostFlag

                drManJou.BCC = MJWeKnowUDont(drManJou)

                dtManJou.Rows.Add(drManJou)
            Next


            If Not IsDBNull(dtManJou.Compute("Sum(Amount)", "TrialBalanceRef = '" & cTotalAmount & "'")) Then
                If CDbl(dtManJou.Compute("Sum(Amount)", "TrialBalanceRef = '" & cTotalAmount & "'")) <> 0 Then Throw New Exception("Reverse manual journal for reference ID " & v_sRefID & "- Amount not balance")

            End If

            ' Saves the flag changes on the originals and inserts the reversals in one call.
            oAdp.Update(dtManJou)
        End If

        bStatus = True

        Return bStatus

    End Function

    ''' <summary>
    ''' Returns the BCC value for a manual journal row, built from its fund, GL code, formatted
    ''' accounting date, amount and unit pricing flag plus eight constant arguments of 1. Every
    ''' routine in this class that writes manual journal rows calls it after filling those fields.
    ''' </summary>
    Public Function MJWeKnowUDont(ByRef r_DR As DsProGenBo.BoDORDAVIOManualJournalTrnRow) As String

        Return WeknowUdont.ClsAlgorithm.CompileBCC(r_DR.qFundCode, r_DR.GLCode, Format(r_DR.AccDate, "YYYYMMDD"), r_DR.Amount,
                                       r_DR.UnitPricingFlag, 1, 1, 1, 1, 1, 1, 1, 1)
    End Function

#End Region

#Region "Trial Balance rolling and manual creation"
    ''' <summary>
    ''' Runs the trial balance roll procedure from a start date for a fund or fund group, passing
    ''' the company and the caller's identity. The procedure's result is discarded, and the function
    ''' returns True unless the call throws.
    ''' </summary>
    Public Function RollTB(ByVal v_dtStartDate As Date,
                           ByVal v_sFundCode As String,
                           ByVal v_iFundGrp As Integer) As Boolean


        ' The word ALL, in any letter case, becomes the %% wildcard and forces group flag 0.
        If v_sFundCode.ToUpper = "ALL" Then
            v_sFundCode = "%%"
            v_iFundGrp = 0
        End If

        Dim bStatus As Boolean = False

        Dim oAdp As New DsProGenBoTableAdapters.spRollTBTableAdapter

        oAdp.Connection = GetConnection()
        ' The command timeout is one hour (60 * 60 seconds), because the roll can cover many funds
        ' and days.
        oAdp.CommandTimeout = 60 * 60

        oAdp.GetData(v_dtStartDate, v_sFundCode, v_iFundGrp, g_CompanyID, GetPrimaryIdentity())

        bStatus = True

        Return bStatus

    End Function

    ''' <summary>
    ''' Asks the trial balance master table for the last trial balance date relative to the given
    ''' date, and converts the scalar result with CDate.
    ''' </summary>
    Public Function GetLastTBDate(ByVal v_dtTodayTB As Date) As Date
        Dim oAdp As New DsProGenBoTableAdapters.BoDORDAVIODailyTrialBalanceMstTableAdapter
        oAdp.Connection = GetConnection()
        Return CDate(oAdp.GetLastTBDate(v_dtTodayTB))
    End Function
#End Region


#Region "Retained Earning"

    'This function will return just the string with mark as expected with their ,(COMMA) for SQL IN Statement
    Public Function GetStringinList(ByVal v_DT As DataTable,
                                           ByVal v_sKey As String,
                                           Optional ByVal ov_sMark As String = "'") As String

        ' Builds a comma-separated list for an SQL IN clause from one column. Example: values A
        ' and B with the default quote mark give 'A','B'. An empty table gives '' so the IN clause
        ' is still well formed.
        Dim sStr As String = ""

        If v_DT.Rows.Count > 0 Then
            For ii As Integer = 0 To v_DT.Rows.Count - 1
                sStr = sStr & ov_sMark & CStr(v_DT(ii)(v_sKey)) & ov_sMark
                ' A comma follows every value except the last.
                If ii <> v_DT.Rows.Count - 1 Then sStr = sStr & ","
            Next
        ElseIf v_DT.Rows.Count = 0 Then
            sStr = ov_sMark & ov_sMark
        End If

        Return sStr

    End Function

#End Region

#Region "GL Chart"

    ''' <summary>
    ''' Builds a GL description from the library description, a colon and the product type; a
    ''' library entry described as Equity with product type ABC gives Equity: ABC. If no library row
    ''' matches the code, indexing row 0 throws.
    ''' </summary>
    Public Function GenerateGLDesc(ByVal v_sProdCode As String, ByVal v_sProdType As String) As String

        Dim da As New dsSDFAccountingTableAdapters.BoAAAGLMapLibrarySdfTableAdapter
        da.Connection = GetConnection()
        Dim dt As New dsSDFAccounting.BoAAAGLMapLibrarySdfDataTable
        Dim sGLDesc As String = ""

        dt = da.GetDataByGLMapLib(v_sProdCode)

        sGLDesc = dt(0).Item("GLMapLibDesc").ToString() + ": " + v_sProdType

        Return sGLDesc

    End Function


    ''' <summary>
    ''' Creates or updates a GL chart entry through SDFAccountingService.UpDateGLChart. Most of the
    ''' entry's attributes come from the GL map library entry keyed by the first three characters of
    ''' the code. Returns whatever UpDateGLChart reports.
    ''' </summary>
    Public Function AddNewGLChart(ByVal v_sGLCode As String,
                                  ByVal v_bValuationGL As Boolean,
                                  ByVal v_sProdType As String) As Boolean

        Dim svc As New SDFAccountingService
        Dim bValue As Boolean = False

        Dim da As New dsSDFAccountingTableAdapters.BoAAAGLMapLibrarySdfTableAdapter
        da.Connection = GetConnection()
        Dim dt As New dsSDFAccounting.BoAAAGLMapLibrarySdfDataTable
        ' Example: GL code 610123 uses library key 610. A code shorter than three characters makes
        ' Substring throw, and an unknown key makes the row 0 access throw.
        dt = da.GetDataByGLMapLib(v_sGLCode.Substring(0, 3))

        ' CashFlag and GLType come from the library entry, and GLType is trimmed.
        Dim sCashFlag As Short = dt(0).Item("CashFlag")
        ' The currency is stored as the literal 0, and the qualifier, reverse debit/credit and
        ' category are stored as N/A.
        Dim qGLCurrency As String = "0"
        Dim sGLDesc As String = GenerateGLDesc(v_sGLCode.Substring(0, 3), v_sProdType)
        Dim sGLType As String = Trim(dt(0).Item("GLType").ToString())
        Dim sQualifier As String = "N/A"
        Dim sGLRevDC As String = "N/A"
        Dim sCategory As String = "N/A"
        Dim sGLStatus As Short = 0 ' active = 1
        Dim sOvrBCCFlag As Short
        ' A code starting with 6 gets override BCC flag 1: 610123 gives 1, while 410123 gives 0.
        If v_sGLCode.Substring(0, 1) = "6" Then
            sOvrBCCFlag = 1
        Else
            sOvrBCCFlag = 0
        End If

        bValue = svc.UpDateGLChart(v_sGLCode, qGLCurrency, sGLDesc, v_bValuationGL, sGLType, sQualifier, sGLRevDC, sCategory, sCashFlag, sOvrBCCFlag, sGLStatus)

        Return bValue


    End Function


#End Region


#Region "Import Position - Fixed Asset Adhoc Accounting and position Processing"

    ''' <summary>
    ''' Moves unrealised FX gains into realised FX gains. A stored procedure returns candidate rows
    ''' per fund, and each row that passes the unit check is posted as a one-line journal and its
    ''' trial balance rolled. Funds are reported back through r_sMsg and r_sErrMsg, and the function
    ''' returns True whenever it does not throw.
    ''' </summary>
    Public Function TransferRealFX(v_sFundCode As String, v_dtAccDate As Date, ByRef r_sMsg As String, ByRef r_sErrMsg As String, Optional ByVal v_sScr As String = "") As Boolean

        Dim al_alDBDescription As New ArrayList
        Dim al_alCRDescription As New ArrayList
        Dim al_alDBGLCode As New ArrayList
        Dim al_alCRGLCode As New ArrayList
        Dim al_alDBAmt As New ArrayList
        Dim al_alCRAmt As New ArrayList
        Dim al_alOvrDBGLCode As New ArrayList
        Dim al_alOvrCRGLCode As New ArrayList
        Dim al_alDBAssetAccType As New ArrayList
        Dim al_alCRAssetAccType As New ArrayList

        Dim g_sJournalID As String = ""

        ' A separate instance does the posting, so the lookup fields of this instance are left
        ' alone.
        Dim oAcc As New ClassAccounting
        Dim oAdp As New DsProGenBoTableAdapters.spTransferFXGainsTableAdapter
        Dim oDS As New DsProGenBo.spTransferFXGainsDataTable

        oAdp.Connection = GetConnection()

        ' The procedure is called with the fund, accounting date and company. Each returned row
        ' supplies the GL codes, transfer amount, currency, TB date and unit check used below.
        oDS = oAdp.GetData(v_sFundCode, v_dtAccDate, g_CompanyID)

        Dim sTransFundcode As String = ""
        Dim sTransFundcode_Succ As String = ""

        ' TransactionScopeOption.Required joins an ambient transaction if the caller has one, in
        ' which case the outer scope decides whether the work commits. Otherwise, an exception for
        ' any fund rolls back every fund's journal and roll.
        Using BigTransaction As New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 10, 0))
            If oDS.Rows.Count > 0 Then

                For ii As Integer = 0 To oDS.Rows.Count - 1

                    ' Only rows whose absolute UnitCheck is below 1 are posted: 0.4 and -0.9 pass,
                    ' while 1.0 does not and that fund is listed as skipped.
                    If Math.Abs(oDS(ii).UnitCheck) < 1 Then
                        'Control the amount to be posted. Only if it is ok.

                        al_alDBDescription.Clear()
                        al_alCRDescription.Clear()
                        al_alDBGLCode.Clear()
                        al_alCRGLCode.Clear()
                        al_alDBAmt.Clear()
                        al_alCRAmt.Clear()
                        al_alOvrDBGLCode.Clear()
                        al_alOvrCRGLCode.Clear()
                        al_alDBAssetAccType.Clear()
                        al_alCRAssetAccType.Clear()

                        ' Resetting the journal ID gives each fund its own JV number, because
                        ' CreateManualJournal fills in an empty ID.
                        g_sJournalID = ""

                        al_alDBDescription.Add("[ADHOC] Transfer Unrealised FX Gains to Realised FX Gains")
                        al_alCRDescription.Add("[ADHOC] Transfer Unrealised FX Gains to Realised FX Gains")
                        ' The plain GL code is the third dash-separated part of the full code and
                        ' is used for the existence check; F1-USD100-200100 yields 200100. The
                        ' full code goes into the override list and is what gets posted.
                        al_alDBGLCode.Add(oDS(ii).DebitGL.Split("-").GetValue(2))
                        al_alCRGLCode.Add(oDS(ii).CreditGL.Split("-").GetValue(2))
                        al_alOvrDBGLCode.Add(oDS(ii).DebitGL)
                        al_alOvrCRGLCode.Add(oDS(ii).CreditGL)
                        ' The same TransferAmt goes on both sides, so each journal balances by
                        ' construction.
                        al_alDBAmt.Add(oDS(ii).TransferAmt)
                        al_alCRAmt.Add(oDS(ii).TransferAmt)
                        al_alDBAssetAccType.Add(oDS(ii).DebitGLAssetAcc)
                        al_alCRAssetAccType.Add(oDS(ii).CreditGLAssetAcc)

                        ' Posted with unit pricing flag 0, approval status A, override codes on
                        ' and the blocked-GL check off, dated at the row's TBDate.
                        oAcc.CreateManualJournal(oDS(ii).qFundCode, oDS(ii).TBDate, oDS(ii).qCurrencyCode, 0, "A",
                                                 al_alDBDescription, al_alCRDescription, al_alDBGLCode, al_alCRGLCode,
                                                 al_alDBAmt, al_alCRAmt, al_alDBAssetAccType, al_alCRAssetAccType, g_sJournalID,
                                                 True, al_alOvrDBGLCode, al_alOvrCRGLCode, False)
                        ' Rolls the trial balance for this fund alone from the posting date,
                        ' inside the same transaction.
                        oAcc.RollTB(oDS(ii).TBDate, oDS(ii).qFundCode, 0)

                        sTransFundcode_Succ &= Chr(13) + Chr(10) + "Fund Code: " + oDS(ii).qFundCode
                    Else
                        sTransFundcode &= Chr(13) + Chr(10) + "Fund Code: " + oDS(ii).qFundCode
                    End If
                Next ii

            End If

            ' Reached only when no row threw. Without Complete, the scope rolls back when it is
            ' disposed.
            BigTransaction.Complete()
        End Using

        ' r_sMsg lists the posted funds. r_sErrMsg lists the skipped funds, with wording chosen by
        ' whether v_sScr is EOD.
        r_sMsg = IIf(sTransFundcode_Succ = "", "", "Transferred FX Gains Successful for: " + sTransFundcode_Succ)
        If v_sScr = "EOD" Then
            r_sErrMsg = IIf(sTransFundcode = "", "", "Transfer Unrealised FX to Realised FX Skip for: " + sTransFundcode)   'This is for transfer FX to realised FX under EOD
        Else
            r_sErrMsg = IIf(sTransFundcode = "", "", "Unit Check Failed for the following: " + sTransFundcode)   'This is for transfer FX to realised FX under unit movement screen
        End If

        ' When nothing was posted or skipped, the caller gets No Record Found!.
        If r_sMsg = "" And r_sErrMsg = "" Then
            r_sMsg = "No Record Found!"
        End If

        Return True
    End Function

#End Region

#Region "Roll Cash Average Cost"

    ''' <summary>
    ''' Rolls cash FX average cost one day at a time, from the start date up to the current
    ''' back-office business date. Each pass calls EODGenCashFXAvgCost with the current date and the
    ''' one before it. The last info message from the stored procedure is returned as a warning.
    ''' </summary>
    Public Sub RollCashFXAvgCost(ByVal v_dtStartDate As Date,
                                 ByVal v_sFundCode As String,
                                 ByRef r_sWarningMsg As String)
        ' GetWeekDay with offset 0 and offset -1 gives the first pair of current and previous
        ' dates.
        Dim dStartDate As Date = GetWeekDay(v_dtStartDate, 0)
        Dim dLastDate As Date = GetWeekDay(v_dtStartDate, -1)
        Dim bContinue As Boolean
        Dim iIteration As Integer = 1
        Dim dMaxDate As Date

        Dim iTotalRec As Double
        Dim iRollCheckDate As Date
        iRollCheckDate = GetRollCheckDate()
        'Get Processing date and reject date

        dMaxDate = GetWeekDay(GetBoBizDate(0, 0), 0)
        iTotalRec = IIf(GetWorkDayDiff(v_dtStartDate, dMaxDate) + 1 = 1, 1.1, GetWorkDayDiff(v_dtStartDate, dMaxDate) + 1)

        ' The loop ends once the date passes dMaxDate. An exception on any day stops the roll, and
        ' the remaining days are not processed.
        Do While dStartDate <= dMaxDate

            bContinue = EODGenCashFXAvgCost(v_sFundCode, dStartDate, dLastDate)

            If bContinue = False Then
                Exit Sub
            End If

            ' The date just processed becomes the previous date for the next pass, and GetWeekDay
            ' with offset 1 gives the next current date.
            dLastDate = dStartDate
            dStartDate = GetWeekDay(dStartDate, 1)
            iIteration = iIteration + 1
        Loop

        ' Holds the last info message from any day, or Nothing if none was raised on this
        ' instance.
        r_sWarningMsg = CFX_sErrMsg

    End Sub

    ''' <summary>
    ''' Runs the cash FX average cost procedure for one value date together with the previous
    ''' valuation date. An info message containing Process Aborted is turned into an exception;
    ''' otherwise the function returns True.
    ''' </summary>
    Public Function EODGenCashFXAvgCost(ByVal v_sFundCode As String,
                                        ByVal v_dtValueDate As Date,
                                        ByVal v_dtLstValDate As Date) As Boolean

        Dim bStatus As Boolean = False

        Dim sCompanyID As String = g_CompanyID
        ' ALL, in any letter case, becomes the %% wildcard.
        If v_sFundCode.ToUpper = "ALL" Then
            v_sFundCode = "%%"            'If Fund code = ALL, take SingleDayTransaction in BoDORDAVIOBcFundSdf...
        End If

        Dim oAdp As New DsProGenBoTableAdapters.spGenCashFXAvgCostTableAdapter
        oAdp.Connection = GetConnection()

        'Begin Catching Inforamtion Message

        oAdp.Connection.FireInfoMessageEventOnUserErrors = True
        ' With FireInfoMessageEventOnUserErrors set, low-severity SQL errors arrive as InfoMessage
        ' events instead of exceptions. That routes the procedure's messages to Con_InfoMessageCFX
        ' and into the check below.
        AddHandler oAdp.Connection.InfoMessage,
                    AddressOf Con_InfoMessageCFX            '<---------- Handle message...

        ' The fifth argument is fixed at 0.
        oAdp.GetData(v_sFundCode, v_dtValueDate, v_dtLstValDate, sCompanyID, 0)

        ' The message field may still hold text from an earlier call on this instance, because it
        ' is not cleared before the run.
        If Not IsNothing(CFX_sErrMsg) Then
            If CFX_sErrMsg.Contains("Process Aborted") Then
                ' When this throws, the RemoveHandler below is skipped and the handler stays
                ' attached to that connection.
                Throw New Exception(CFX_sErrMsg)
            End If
        End If

        'Catching Information Message End
        RemoveHandler oAdp.Connection.InfoMessage,
                    AddressOf Con_InfoMessageCFX

        bStatus = True

        Return bStatus

    End Function

    ''' <summary>
    ''' Keeps only the last message of each InfoMessage event; earlier messages in the same event
    ''' are overwritten.
    ''' </summary>
    Private Sub Con_InfoMessageCFX(ByVal sender As Object, ByVal e As SqlClient.SqlInfoMessageEventArgs)
        Dim msg As Integer

        For msg = 0 To e.Errors.Count - 1
            CFX_sErrMsg = e.Errors(msg).Message
        Next

    End Sub

#End Region

#Region "Distribution Equalisation Manual Journal"
    ''' <summary>
    ''' Regenerates distribution equalisation journals for every fund in a group over a date range.
    ''' For each fund, a stored procedure computes the DE amounts per day, earlier flag-2 manual
    ''' journals in the range are reversed, and a two-line journal is posted for each qualifying
    ''' day. v_sRemarks returns a completion message for the caller.
    ''' </summary>
    Public Sub GenerateDistributionEqualisationinMJ(ByVal v_dtStartDate As Date,
                                         ByVal v_dtEndDate As Date,
                                         ByVal v_sFundGrpCode As String,
                                         ByRef v_sRemarks As String)

        Dim dt As New dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter

        ta.Connection = GetConnection()

        ' v_sRemarks doubles as a flag during the run: empty means nothing has been posted yet,
        ' and A means at least one journal was created.
        v_sRemarks = ""

        Dim oRow As dsSDFTran.aaDORDAVIOFundGrpAssignSdfRow
        Dim oDetailRow As dsSDFAccounting.spRptDEWithDistRow
        Dim alDBDescription As New ArrayList
        Dim alCRDescription As New ArrayList
        Dim alDBGLCode As New ArrayList
        Dim alCRGLCode As New ArrayList
        Dim alDBAmt As New ArrayList
        Dim alCRAmt As New ArrayList
        Dim lRec As Long
        Dim alDBCRAssetType As New ArrayList
        Dim alDBCRGLCode As New ArrayList
        Dim dtSPDEWD As New dsSDFAccounting.spRptDEWithDistDataTable
        Dim oAdp As New dsSDFAccountingTableAdapters.spRptDEWithDistTableAdapter

        oAdp.Connection = GetConnection()

        Dim soc As OperationContext = OperationContext.Current

        ' Funds come from the group assignment table and are handled in turn. This method opens no
        ' TransactionScope of its own.
        dt = ta.GetDataByFundGrp(v_sFundGrpCode)

        For Each oRow In dt.Rows
            ' The procedure takes the date range, fund and company, and its fifth argument is
            ' fixed at 0.
            dtSPDEWD = oAdp.CalculateDistributionEqualisation(v_dtStartDate, v_dtEndDate, oRow.qFundCode, g_CompanyID, 0)

            Dim iCount As Integer = 0

            ' Earlier DE journals (unit pricing flag 2) for the fund and range are reversed before
            ' new ones are posted, so running the range again replaces them instead of duplicating
            ' them.
            If RevManualJournal(oRow.qFundCode, v_dtStartDate, v_dtEndDate, 2, lRec) = False Then
                Throw New Exception("Process Abort! Unable to reverse manual journal entries.")
            End If

            For Each oDetailRow In dtSPDEWD.Rows
                ' A day is posted only when the bonus, created, redeemed and reinvested units sum
                ' to non-zero and DE is non-zero. For example, 50 units created with the other
                ' three at 0 passes whenever DE is non-zero.
                If (oDetailRow.UnitsBonus + oDetailRow.UnitsCreated + oDetailRow.UnitsRedeem + oDetailRow.UnitsReinvest) <> 0 And oDetailRow.DE <> 0 Then
                    alDBGLCode.Clear()
                    alCRGLCode.Clear()
                    alDBAmt.Clear()
                    alCRAmt.Clear()
                    alDBDescription.Clear()
                    alCRDescription.Clear()
                    alDBCRAssetType.Clear()
                    alDBCRGLCode.Clear()


                    Dim dAccDate As Date = Nothing

                    ' The sign of DE picks the direction, and the posted amount is always
                    ' positive. DE 12.5 debits 800000 and credits 820000 by 12.5, while DE -12.5
                    ' swaps the two accounts with 12.5 on each side.
                    If oDetailRow.DE > 0 Then
                        alDBGLCode.Add("800000")
                        alCRGLCode.Add("820000")
                        alDBAmt.Add(oDetailRow.DE)
                        alCRAmt.Add(oDetailRow.DE)
                    Else
                        alDBGLCode.Add("820000")
                        alCRGLCode.Add("800000")
                        alDBAmt.Add(oDetailRow.DE * -1)
                        alCRAmt.Add(oDetailRow.DE * -1)
                    End If

                    alDBDescription.Add("DISTRIBUTION EQUALISATION-" & oDetailRow.qValDate.ToString("dd-MMM-yyyy"))
                    alCRDescription.Add("DISTRIBUTION EQUALISATION-" & oDetailRow.qValDate.ToString("dd-MMM-yyyy"))
                    ' Both sides use asset type 000 with override off, so the posted codes take
                    ' the form prefix-currency000-800000.
                    alDBCRAssetType.Add("000")
                    alDBCRGLCode.Add("000")

                    dAccDate = CDate(oDetailRow.qValDate)


                    ' Posted with unit pricing flag 2 and approval status A in the fund's
                    ' currency. Passing an empty string gives each day its own new journal ID.
                    CreateManualJournal(oDetailRow.qFundCode, CDate(dAccDate), GetFundCurrency((oDetailRow.qFundCode)), 2, "A", alDBDescription, alCRDescription, alDBGLCode, alCRGLCode, alDBAmt, alCRAmt, alDBCRAssetType, alDBCRGLCode, "")
                    Dim iBarCount As Integer = CInt((iCount + 1) / dtSPDEWD.Rows.Count * 100)
                    v_sRemarks = "A"

                End If
                iCount = iCount + 1
            Next
        Next
        If v_sRemarks = "" Then
            v_sRemarks = "No Distribution Equalisation Generated under the parameters."
        Else
            v_sRemarks = "Distribution Equalisation Generating Process Done. Please roll Trial Balance and NAV."
        End If

    End Sub

#End Region

#Region "Generate Accrual Fee Reschdule Jounral Entries"

    ''' <summary>
    ''' Calculates fee accruals through a stored procedure. When v_bPostJou is True, it also
    ''' replaces the fee journals already posted for the range with new ones. r_iRec returns the
    ''' number of rows the procedure produced, and the function returns True unless something
    ''' throws.
    ''' </summary>
    Public Function CalcNPostAccrualFee(ByVal v_sFundCode As String,
                                         ByVal v_dtStartDate As DateTime,
                                         ByVal v_dtEndDate As DateTime,
                                         ByVal v_iFeeFlag As Short,
                                         Optional ByVal v_iCloseCycle As Short = 0,
                                         Optional ByVal v_iUTFlag As Short = 0,
                                         Optional ByVal v_bSkipEODCheck As Boolean = True,
                                         Optional ByVal v_sFeeType As String = "%%",
                                         Optional ByRef r_iRec As Long = 0,
                                         Optional ByVal v_bPostJou As Boolean = True) As Boolean

        Dim bStatus As Boolean = False
        Dim dtSPFee As New dsSDFAccounting.spCreateFeeAccrualJournalDataTable
        Dim odaAdpter As New Global.RiskkSvc.dsSDFAccountingTableAdapters.spCreateFeeAccrualJournalTableAdapter
        odaAdpter.Connection = GetConnection()

        ' ALL or %% (any letter case) becomes ALLFUNDS for this procedure, unlike the %% wildcard
        ' used elsewhere in this class.
        If v_sFundCode.ToUpper = "ALL" Or v_sFundCode.ToUpper = "%%" Then
            v_sFundCode = "ALLFUNDS"
        End If

        ' The caller's identity and the posting flag are passed to the procedure along with the
        ' range, fee flag, cycle and fee type.
        dtSPFee = odaAdpter.GetData(v_dtStartDate, v_dtEndDate, v_iFeeFlag, v_sFundCode, g_CompanyID, v_iCloseCycle, v_iUTFlag, v_bSkipEODCheck, v_sFeeType, ServiceSecurityContext.Current.PrimaryIdentity.Name, v_bPostJou)
        Dim oAcc As New ClassAccounting
        Dim al_DBDescription As New ArrayList
        Dim al_CRDescription As New ArrayList
        Dim al_DBGLCode As New ArrayList
        Dim al_CRGLCode As New ArrayList
        Dim al_DBAmt As New ArrayList
        Dim al_CRAmt As New ArrayList
        Dim al_DBAssetType As New ArrayList
        Dim al_CRAssetType As New ArrayList
        Dim al_DBOvrGLCode As New ArrayList
        Dim al_CROvrGLCode As New ArrayList

        r_iRec = dtSPFee.Rows.Count

        If v_bPostJou = True Then
            ' Reversal and posting share one five-minute TransactionScope, so a failure in either
            ' restores the earlier journals.
            Using BigTransaction As New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 5, 0))
                'Purge the Previous Rolled Records

                Dim dtRunInsTyp As New System.Data.DataTable
                Dim dfund As String
                Dim dflag As Integer

                ' DefaultView.ToTable with distinct set to True yields each fund and journal flag
                ' pair once, so each pair is reversed only once however many fee rows share it.
                dtRunInsTyp = dtSPFee.DefaultView.ToTable(True, "qFundCode", "JouFlag")

                For ii As Integer = 0 To dtRunInsTyp.Rows.Count - 1
                    dfund = dtRunInsTyp(ii)("qFundCode")
                    dflag = dtRunInsTyp(ii)("JouFlag")
                    Dim lRec As Long = 0
                    ' The absolute flag is used, matching the flag the new journals are posted
                    ' with below; JouFlag -3 reverses and posts under 3.
                    RevManualJournal(dfund, v_dtStartDate, v_dtEndDate, Math.Abs(dflag), lRec)
                Next

                For ii As Integer = 0 To dtSPFee.Rows.Count - 1

                    Dim iBarCount As Integer = CInt((ii + 1) / dtSPFee.Rows.Count * 100)

                    al_DBDescription.Clear()
                    al_CRDescription.Clear()
                    al_DBGLCode.Clear()
                    al_CRGLCode.Clear()
                    al_DBAmt.Clear()
                    al_CRAmt.Clear()
                    al_DBAssetType.Clear()
                    al_CRAssetType.Clear()
                    al_DBOvrGLCode.Clear()
                    al_CROvrGLCode.Clear()

                    ' A zero amount leaves the lists empty. CreateManualJournal then posts nothing
                    ' and returns True, though it still draws a journal number.
                    If dtSPFee(ii).Amount <> 0 Then
                        al_DBDescription.Add(dtSPFee(ii).JouDesc)
                        al_CRDescription.Add(dtSPFee(ii).JouDesc)
                        ' Both sides carry the same amount, so each fee journal balances by
                        ' construction.
                        al_DBGLCode.Add(dtSPFee(ii).DebitGL)
                        al_CRGLCode.Add(dtSPFee(ii).CreditGL)
                        al_DBAmt.Add(dtSPFee(ii).Amount)
                        al_CRAmt.Add(dtSPFee(ii).Amount)
                        al_DBAssetType.Add(dtSPFee(ii).DebitAssetAccType)
                        al_CRAssetType.Add(dtSPFee(ii).CreditAssetAccType)
                        al_DBOvrGLCode.Add(dtSPFee(ii).DebitGLCode)
                        al_CROvrGLCode.Add(dtSPFee(ii).CreditGLCode)
                    End If
                    ' Override codes are on, so DebitGLCode and CreditGLCode are the codes posted,
                    ' while DebitGL and CreditGL feed the existence check.
                    oAcc.CreateManualJournal(dtSPFee(ii).qFundCode, CDate(dtSPFee(ii).AccDate), CStr(dtSPFee(ii).qCurrencyCode), Math.Abs(dtSPFee(ii).JouFlag), "A", al_DBDescription, al_CRDescription, al_DBGLCode, al_CRGLCode, al_DBAmt, al_CRAmt, al_DBAssetType, al_CRAssetType, "", True, al_DBOvrGLCode, al_CROvrGLCode)

                Next
                BigTransaction.Complete()
            End Using
        End If
        bStatus = True


        Return bStatus

    End Function

    ''' <summary>
    ''' Fills in blank GL codes for the positions, position transactions and settlements of a fund
    ''' group within a date range. It works in three passes inside one five-minute TransactionScope:
    ''' master codes on position history, transaction codes through ClassTransaction.AddTran, then
    ''' settlement codes through ClassSettlement or ClassSimSettlement. Only rows with a non-zero
    ''' amount and a blank related code are changed.
    ''' </summary>
    Public Function RollGLCode(ByVal v_sFundGrpCode As String,
                               ByVal v_dtStartDate As Date,
                               ByVal v_dtEndDate As Date) As Boolean

        Dim bStatus As Boolean

        '***************************************************************
        'To Include the Fund Currency and Fund Code as one of the key 
        '***************************************************************
        Using BigTransaction As New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 5, 0))

            bStatus = False

            Dim oAcc As New ClassAccounting
            Dim oDestDT As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

            Dim oDestAdp As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
            oDestAdp.Connection = GetConnection()
            Dim oDestDT1 As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

            Dim oDestAdpTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            oDestAdpTrn.Connection = GetConnection()

            Dim oDestDT2a As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
            Dim oDestAdpSet As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
            oDestAdpSet.Connection = GetConnection()
            Dim oTrn As New ClassTransaction

            Dim oDestRow As DsProGenBo.BoDORDAVIOPositionTrnRow
            Dim oDestTrnDT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

            Dim oCls As New ClassSettlement
            Dim oClsSim As New ClassSimSettlement

            Dim oDestRow1 As DsProGenBo.BoDORDAVIOSettlementTrnRow
            Dim oDestDT2 As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable

            oDestDT = oDestAdp.GetDataByDateRangeNFund(v_dtStartDate, v_dtEndDate, v_sFundGrpCode)
            For ii = 0 To oDestDT.Rows.Count - 1

                ' Loads the master code pairs into oAcc for this position. It throws if the stock
                ' or its master codes are missing, which aborts the whole transaction.
                Call oAcc.GetMstAccGLCode(oDestDT(ii).qFundCode, oDestDT(ii).qStockCode, oDestDT(ii).AmortAccreation, oDestDT(ii).ValFlag, oDestDT(ii).qInvType)
                ' For each amount type, a non-zero amount with either code blank gets both the
                ' debit and credit codes replaced from the master lookup. For example, a row with
                ' a debit code but no credit code has both rewritten.
                If oDestDT(ii).UnrealisedGainsStock <> 0 And (Trim(oDestDT(ii).DRGainsStock) = "" Or Trim(oDestDT(ii).CRGainsStock) = "") Then
                    oDestDT(ii).DRGainsStock = oAcc.AccMstDrStockGain
                    oDestDT(ii).CRGainsStock = oAcc.AccMstCrStockGain
                End If

                If oDestDT(ii).UnrealisedGainsExchg <> 0 And (Trim(oDestDT(ii).DRGainsExchg) = "" Or Trim(oDestDT(ii).CRGainsExchg) = "") Then
                    oDestDT(ii).DRGainsExchg = oAcc.AccMstDrUnFXGain
                    oDestDT(ii).CRGainsExchg = oAcc.AccMstCrUnFXGain
                End If

                If oDestDT(ii).AccruedInterest <> 0 And (Trim(oDestDT(ii).DRAccruedInt) = "" Or Trim(oDestDT(ii).CRAccruedInt) = "") Then
                    oDestDT(ii).DRAccruedInt = oAcc.AccMstDrAccInt
                    oDestDT(ii).CRAccruedInt = oAcc.AccMstCrAccInt
                End If

                If oDestDT(ii).AccIntFx <> 0 And (Trim(oDestDT(ii).DrAccIntFx) = "" Or Trim(oDestDT(ii).CrAccIntFx) = "") Then
                    oDestDT(ii).DrAccIntFx = oAcc.AccMstDrAccIntFx
                    oDestDT(ii).CrAccIntFx = oAcc.AccMstCrAccIntFx
                End If
                If oDestDT(ii).AmortAccreation <> 0 And (Trim(oDestDT(ii).DRAmortAccre) = "" Or Trim(oDestDT(ii).CRAmortAccre) = "") Then
                    oDestDT(ii).DRAmortAccre = oAcc.AccMstDrAmortAccre
                    oDestDT(ii).CRAmortAccre = oAcc.AccMstCrAmortAccre
                End If

                If oDestDT(ii).AmortAccreFX <> 0 And (Trim(oDestDT(ii).DrAmortAccreFX) = "" Or Trim(oDestDT(ii).CrAmortAccreFX) = "") Then
                    oDestDT(ii).DrAmortAccreFX = oAcc.AccMstDrAmortAccreFX
                    oDestDT(ii).CrAmortAccreFX = oAcc.AccMstCrAmortAccreFX
                End If

                If oDestDT(ii).Diminution <> 0 And (Trim(oDestDT(ii).DRDiminution) = "" Or Trim(oDestDT(ii).CRDiminution) = "") Then
                    oDestDT(ii).DRDiminution = oAcc.AccMstDrDiminution
                    oDestDT(ii).CRDiminution = oAcc.AccMstCrDiminution
                End If

                If oDestDT(ii).WTHTax <> 0 And (Trim(oDestDT(ii).DrWTHTax) = "" Or Trim(oDestDT(ii).CrWTHTax) = "") Then
                    oDestDT(ii).DrWTHTax = oAcc.AccMstDrWTHTax
                    oDestDT(ii).CrWTHTax = oAcc.AccMstCrWTHTax
                End If


            Next ii

            ' The position history changes are saved before the transaction pass begins.
            oDestAdp.Update(oDestDT)

            oDestDT1 = oDestAdpTrn.GetDataByAccDateRangeNFund(v_sFundGrpCode, v_dtStartDate, v_dtEndDate)

            For ii = 0 To oDestDT1.Rows.Count - 1

                ' A transaction row qualifies when any of its ten amounts is non-zero while the
                ' matching GL code is blank.
                If ((oDestDT1(ii).TranSCControl <> 0) And (Trim(oDestDT1(ii).AccSCControl) = "")) _
                Or ((oDestDT1(ii).SCNetProceed <> 0) And (Trim(oDestDT1(ii).AccSCNetProceed) = "")) _
                Or ((oDestDT1(ii).TranProceed <> 0) And (Trim(oDestDT1(ii).AccProceed) = "")) _
                Or ((oDestDT1(ii).TranBuyCapital <> 0) And (Trim(oDestDT1(ii).AccCapital) = "")) _
                Or ((oDestDT1(ii).TranIncome <> 0) And (Trim(oDestDT1(ii).AccTI) = "")) _
                Or ((oDestDT1(ii).TranGains <> 0) And (Trim(oDestDT1(ii).AccGain) = "")) _
                Or ((oDestDT1(ii).TranAmortAccre <> 0) And (Trim(oDestDT1(ii).AccAmortAccre) = "")) _
                Or ((oDestDT1(ii).TranPreAcq <> 0) And (Trim(oDestDT1(ii).AccPreAcq) = "")) _
                Or ((oDestDT1(ii).TranExpenses <> 0) And (Trim(oDestDT1(ii).AccExpenses) = "")) _
                 Or ((oDestDT1(ii).TranFXGnL <> 0) And (Trim(oDestDT1(ii).AccFXGnL) = "")) Then

                    ' The qualifying row is copied column by column into a new row for oDestTrnDT,
                    ' then passed to AddTran with True and two empty strings.
                    oDestRow = oDestTrnDT.NewBoDORDAVIOPositionTrnRow
                    With oDestRow
                        .qEventTrxID = Trim(oDestDT1(ii).qEventTrxID)

                        .qTrnCode = oDestDT1(ii).qTrnCode
                        .qProductType = oDestDT1(ii).qProductType
                        .Remarks = oDestDT1(ii).Remarks
                        .SettleID = oDestDT1(ii).SettleID
                        .SettleGroup = oDestDT1(ii).SettleGroup
                        .qVoucherID = oDestDT1(ii).qVoucherID
                        .MasterBuyID = oDestDT1(ii).MasterBuyID
                        .qTranMethod = oDestDT1(ii).qTranMethod
                        .qFundCode = oDestDT1(ii).qFundCode
                        .qCDSAcc = oDestDT1(ii).qCDSAcc

                    .TradeDate = oDestDT1(ii).TradeDate
                    .ValueDate = oDestDT1(ii).ValueDate
                    .PayDate = oDestDT1(ii).PayDate
                    .MaturityDate = oDestDT1(ii).MaturityDate


                        .AccDate = oDestDT1(ii).AccDate
                        .RevDate = oDestDT1(ii).RevDate

                    .qAssetAccType = oDestDT1(ii).qAssetAccType
                    .qCPCode = oDestDT1(ii).qCPCode
                    .TranPrice = oDestDT1(ii).TranPrice
                    .fTranRefPrice = oDestDT1(ii).fTranRefPrice
                    .WSPrice = oDestDT1(ii).WSPrice
                    .WSYTM = oDestDT1(ii).WSYTM
                    .WSProfit = oDestDT1(ii).WSProfit
                    .WSSettledValue = oDestDT1(ii).WSSettledValue
                    .SettCurrency = oDestDT1(ii).SettCurrency
                    .qBankAccNo = oDestDT1(ii).qBankAccNo
                    .PaymentEntity = oDestDT1(ii).PaymentEntity

                    .qStockCode = oDestDT1(ii).qStockCode
                    .ContractNote = oDestDT1(ii).ContractNote

                    .ExchgRateSF = oDestDT1(ii).ExchgRateSF
                    .TranYTM = oDestDT1(ii).TranYTM
                    .SellYTM = oDestDT1(ii).SellYTM
                    .AmortYTM = oDestDT1(ii).AmortYTM

                    .UnitFaceValue = oDestDT1(ii).UnitFaceValue
                    .CummFV = oDestDT1(ii).CummFV
                    .BaseMasterUnits = oDestDT1(ii).BaseMasterUnits
                    .ExFaceValue = oDestDT1(ii).ExFaceValue

                    .CostSC = oDestDT1(ii).CostSC
                    .CostFC = oDestDT1(ii).CostFC
                    .CummCost = oDestDT1(ii).CummCost

                    .SCGrossProceed = oDestDT1(ii).SCGrossProceed

                    .TranSCControl = oDestDT1(ii).TranSCControl
                    .AccSCControl = oDestDT1(ii).AccSCControl
                    .SCNetProceed = oDestDT1(ii).SCNetProceed
                    .AccSCNetProceed = oDestDT1(ii).AccSCNetProceed
                    .TranProceed = oDestDT1(ii).TranProceed
                    .AccProceed = oDestDT1(ii).AccProceed
                    .TranBuyCapital = oDestDT1(ii).TranBuyCapital
                    .AccCapital = oDestDT1(ii).AccCapital
                    .TranIncome = oDestDT1(ii).TranIncome
                    .AccTI = oDestDT1(ii).AccTI
                    .TranGains = oDestDT1(ii).TranGains
                    .AccGain = oDestDT1(ii).AccGain
                    .TranAmortAccre = oDestDT1(ii).TranAmortAccre
                    .AccAmortAccre = oDestDT1(ii).AccAmortAccre
                    .TranPreAcq = oDestDT1(ii).TranPreAcq
                    .AccPreAcq = oDestDT1(ii).AccPreAcq
                    .TranExpenses = oDestDT1(ii).TranExpenses
                    .AccExpenses = oDestDT1(ii).AccExpenses
                    .TranFXGnL = oDestDT1(ii).TranFXGnL
                    .AccFXGnL = oDestDT1(ii).AccFXGnL

                    .MarriedDeal = oDestDT1(ii).MarriedDeal
                    .BrokerageFee = oDestDT1(ii).BrokerageFee
                    .ClearingFee = oDestDT1(ii).ClearingFee
                    .StampDuty = oDestDT1(ii).StampDuty
                    .OtherFee = oDestDT1(ii).OtherFee
                    .VAT = oDestDT1(ii).VAT
                    .VATF = oDestDT1(ii).VATF
                    .SalesTax = oDestDT1(ii).SalesTax
                    .TransactionLevy = oDestDT1(ii).TransactionLevy
                    .GSTRevCharge = oDestDT1(ii).GSTRevCharge

                    .CustodianFeeCC = oDestDT1(ii).CustodianFeeCC
                    .CustodianFeeFC = oDestDT1(ii).CustodianFeeFC
                    .CustodianCode = oDestDT1(ii).CustodianCode

                    .CustDebitGL = oDestDT1(ii).CustDebitGL
                    .CustCreditGL = oDestDT1(ii).CustCreditGL

                    .CustSettleID = oDestDT1(ii).CustSettleID
                    .CustCurrency = oDestDT1(ii).CustCurrency

                    .SettFlag = oDestDT1(ii).SettFlag
                    .ReversalFlag = oDestDT1(ii).ReversalFlag
                    .TrialBalanceRef = oDestDT1(ii).TrialBalanceRef
                        .qMasterID = oDestDT1(ii).qMasterID
                        .qEvtDeclareID = oDestDT1(ii).qEvtDeclareID
                        .PurchaseDate = oDestDT1(ii).PurchaseDate
                        .CapProcDate = oDestDT1(ii).CapProcDate
                        .ProcessDate = oDestDT1(ii).ProcessDate
                        .CrossTrade = oDestDT1(ii).CrossTrade
                        .ContraTrade = oDestDT1(ii).ContraTrade

                    .LCD = oDestDT1(ii).LCD
                    .NCD = oDestDT1(ii).NCD
                    .ParcelID = oDestDT1(ii).ParcelID
                    .SellParcelID = oDestDT1(ii).SellParcelID
                    .CshRollOverFlag = oDestDT1(ii).CshRollOverFlag
                    .ShortSellStatus = oDestDT1(ii).ShortSellStatus
                    .qInvType = oDestDT1(ii).qInvType
                    .BCC = oDestDT1(ii).BCC
                    .CshTrnAccruedValuation = oDestDT1(ii).CshTrnAccruedValuation
                    .ParcelAveFlag = oDestDT1(ii).ParcelAveFlag
                    .ZeroRatePriceOK = oDestDT1(ii).ZeroRatePriceOK
                    .ValMethod = oDestDT1(ii).ValMethod

                    .DealerKeyInDate = oDestDT1(ii).DealerKeyInDate
                    .DealerKeyInBy = oDestDT1(ii).DealerKeyInBy
                    .KeyInDate = oDestDT1(ii).KeyInDate
                    .KeyInBy = oDestDT1(ii).KeyInBy
                End With

                    oTrn.AddTran(oDestTrnDT, oDestRow, True, "", "")

                End If
            Next ii

            ' For each row that AddTran leaves in oDestTrnDT, writes back its ten GL code columns,
            ' matched by event transaction ID. Only the codes are updated.
            For ii As Integer = 0 To oDestTrnDT.Rows.Count - 1
                oDestAdpTrn.UpdateGLCodeByEventTrxID(oDestTrnDT(ii).AccSCControl,
                                                     oDestTrnDT(ii).AccSCNetProceed,
                                                     oDestTrnDT(ii).AccProceed,
                                                     oDestTrnDT(ii).AccCapital,
                                                     oDestTrnDT(ii).AccTI,
                                                     oDestTrnDT(ii).AccGain,
                                                     oDestTrnDT(ii).AccAmortAccre,
                                                     oDestTrnDT(ii).AccPreAcq,
                                                     oDestTrnDT(ii).AccExpenses,
                                                     oDestTrnDT(ii).AccFXGnL,
                                                     oDestTrnDT(ii).qEventTrxID)

            Next

            oDestDT1 = New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            ' The settlement rows are loaded after the transaction codes have been written, so the
            ' GL choices below read the updated values within the same transaction.
            oDestDT2a = oDestAdpSet.GetDataByAccDateRangeNFund(v_dtStartDate, v_dtEndDate, v_sFundGrpCode)


            For ii As Integer = 0 To oDestDT2a.Rows.Count - 1

                ' Reads the settlement's transaction by event ID; its first row supplies the
                ' codes, bank account and trade code. A settlement with no matching transaction
                ' makes oDestDT1(0) throw.
                oDestDT1 = oDestAdpTrn.GetDataByEventID(oDestDT2a(ii).qEventTrxID)

                ' A settlement row qualifies when any of its five amounts is non-zero while the
                ' matching GL code is blank.
                If ((oDestDT2a(ii).BankedAmt <> 0) And (Trim(oDestDT2a(ii).BankGL) = "")) _
                   Or ((oDestDT2a(ii).SettleAmt <> 0) And (Trim(oDestDT2a(ii).SettleGL) = "")) _
                   Or ((oDestDT2a(ii).FXGainsAmt <> 0) And (Trim(oDestDT2a(ii).FXGainsGL) = "")) _
                     Or ((oDestDT2a(ii).FCSettAmt <> 0) And (Trim(oDestDT2a(ii).FCSettGL) = "")) _
                    Or ((oDestDT2a(ii).FCSettCostAmt <> 0) And (Trim(oDestDT2a(ii).FCSettCostGL) = "")) Then

                    oDestRow1 = oDestDT2.NewBoDORDAVIOSettlementTrnRow
                    With oDestRow1


                        .qSettleID = oDestDT2a(ii).qSettleID
                        .qSubSettleID = oDestDT2a(ii).qSubSettleID
                        .SettleDate = oDestDT2a(ii).SettleDate
                        .AccDate = oDestDT2a(ii).AccDate
                        .RevDate = oDestDT2a(ii).RevDate
                        .qEventTrxID = oDestDT2a(ii).qEventTrxID
                        .Remarks = oDestDT2a(ii).Remarks
                        .qFundCode = oDestDT2a(ii).qFundCode
                        .qCurrencyCode = oDestDT2a(ii).qCurrencyCode
                        .qCPCode = oDestDT2a(ii).qCPCode
                        .qPaymentModeID = oDestDT2a(ii).qPaymentModeID
                        .SettleBankAcc = oDestDT2a(ii).SettleBankAcc
                        .BankedAmt = oDestDT2a(ii).BankedAmt
                        .BankGL = oDestDT2a(ii).BankGL
                        .SettleAmt = oDestDT2a(ii).SettleAmt
                        ' A blank settlement GL is chosen from the transaction. A settle ID ending
                        ' in X, or whose last three characters are X, any character, R (for
                        ' example S12XAR), takes the capital code. Otherwise, a net-proceed code
                        ' ending in 999999 is replaced by the proceed code, and any other
                        ' net-proceed code is used as it is.
                        If oDestDT2a(ii).SettleAmt <> 0 And Trim(oDestDT2a(ii).SettleGL) = "" Then
                            If (Right(oDestDT2a(ii).qSettleID, 1) Like "X") Or (Right(oDestDT2a(ii).qSettleID, 3) Like "X*R") Then
                                .SettleGL = oDestDT1(0).AccCapital
                            ElseIf Right(oDestDT1(0).AccSCNetProceed, 6) = "999999" Then
                                .SettleGL = oDestDT1(0).AccProceed
                            Else
                                .SettleGL = oDestDT1(0).AccSCNetProceed
                            End If
                        Else
                            .SettleGL = oDestDT2a(ii).SettleGL
                        End If

                        .FXGainsAmt = oDestDT2a(ii).FXGainsAmt
                        .FXGainsGL = oDestDT2a(ii).FXGainsGL


                        .FCSettAmt = oDestDT2a(ii).FCSettAmt
                        .FCSettGL = oDestDT2a(ii).FCSettGL

                        .FCSettCostAmt = oDestDT2a(ii).FCSettCostAmt

                        .FCSettCostGL = oDestDT2a(ii).FCSettCostGL

                        .PaymentRef = oDestDT2a(ii).PaymentRef


                        .VoucherNo = oDestDT2a(ii).VoucherNo
                        .TrialBalanceRef = oDestDT2a(ii).TrialBalanceRef

                        .BCC = oDestDT2a(ii).BCC
                        .ReversalFlag = oDestDT2a(ii).ReversalFlag
                        .RoundAdj = oDestDT2a(ii).RoundAdj
                        .KeyInDate = oDestDT2a(ii).KeyInDate
                        .KeyInBy = oDestDT2a(ii).KeyInBy
                    End With
                    'Generate Settlement

                    Dim bIsProcessFXSett As Object
                    ' Trade codes XI, XO, XC, XP and XS take the FX settlement path, where the
                    ' same settle ID test chooses between FC and SC mode.
                    Dim saSplit() As String = "XI,XO,XC,XP,XS".Split(",")

                    If Array.IndexOf(saSplit, oDestDT1(0).qTrnCode) >= 0 Then
                        bIsProcessFXSett = True
                    Else
                        bIsProcessFXSett = False
                    End If

                    If bIsProcessFXSett = True Then
                        If (Right(oDestRow1.qSettleID, 1) Like "X") Or (Right(oDestDT2a(ii).qSettleID, 3) Like "X*R") Then
                            oClsSim.AccFXSettlement(oDestDT1(0).AccSCNetProceed, oDestDT1(0).AccCapital, "FC", oDestDT1(0).qBankAccNo, oDestDT2, oDestRow1)
                        Else
                            oClsSim.AccFXSettlement(oDestDT1(0).AccSCNetProceed, oDestDT1(0).AccCapital, "SC", oDestDT1(0).qBankAccNo, oDestDT2, oDestRow1)
                        End If
                    Else
                        ' Other trade codes use AddSettlement with the transaction's fund, stock,
                        ' bank account, settlement currency and investment type.
                        oCls.AddSettlement(oDestDT1(0).qFundCode, oDestDT1(0).qStockCode, oDestDT1(0).qBankAccNo, oDestDT1(0).SettCurrency, oDestDT2, oDestRow1, oDestDT1(0).qInvType)
                    End If
                End If


            Next ii


            ' For each row that the settlement classes leave in oDestDT2, writes back its five
            ' settlement GL codes by settle ID.
            For ii As Integer = 0 To oDestDT2.Rows.Count - 1
                oDestAdpSet.UpdateGLCodeBySettleID(oDestDT2(ii).BankGL,
                                                   oDestDT2(ii).SettleGL,
                                                   oDestDT2(ii).FXGainsGL,
                                                   oDestDT2(ii).FCSettGL,
                                                   oDestDT2(ii).FCSettCostGL, 'Financing Cost GL code
                                                   oDestDT2(ii).qSettleID)

            Next


            bStatus = True

            ' The commit happens only here, so a failure in any of the three passes rolls all of
            ' them back.
            BigTransaction.Complete()
        End Using

        Return bStatus
    End Function

#End Region

#Region "PAD/PMEOM Fee Generate, Reverse and Re-gen"
    ''' <summary>
    ''' Generates PMEOM fee accruals for a fund group through a stored procedure. When
    ''' v_iPostJournal is 1, it then rolls the trial balance and NAV from the value date. The
    ''' withdrawal type, notice date and partial amount go straight to the procedure.
    ''' </summary>
    Public Function GenPMEOMFeeAccrual(ByVal v_sFundGrpCode As String,
                                       ByVal v_dtValueDate As Date,
                                       ByVal v_iPostJournal As Integer,
                                       ByVal v_sWDLType As String,
                                       ByVal v_dtWDLNoticeDate As Date,
                                       ByVal v_dPartialWDLAmt As Double) As Boolean

        Dim bStatus As Boolean = False

        Try

            Dim oAcc As New ClassAccounting
            Dim oSODEOD As New ClassSODEOD

            ' Only the procedure call is inside the ten-minute transaction, and its command
            ' timeout is one hour.
            Using BigTransaction As New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 10, 0))

                Dim oAdp As New Global.RiskkSvc.dsSDFAccountingTableAdapters.spCreateFeeAccrualJournalPMEOMTableAdapter

                oAdp.Connection = GetConnection()
                oAdp.CommandTimeout = 60 * 60

                'Trigger the SP for generate PMEOM accrual fee

                oAdp.GetData(v_dtValueDate, v_sFundGrpCode, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, v_iPostJournal, v_sWDLType, v_dtWDLNoticeDate, v_dPartialWDLAmt)


                BigTransaction.Complete()

            End Using

            ' The trial balance and NAV rolls run after the transaction has committed, so a
            ' failure in them leaves the accruals in place. Both use the fund group code with
            ' group flag 1.
            If v_iPostJournal = 1 Then
                oAcc.RollTB(v_dtValueDate, v_sFundGrpCode, 1)

                ' ------------------------------------------------------------------
                ' Roll PMEOM Trial Balance and NAV
                ' ------------------------------------------------------------------
                oSODEOD.RollNav(0, v_dtValueDate, v_sFundGrpCode, "", "", 1)

            End If

            bStatus = True

        Catch ex As Exception
            ' Logs the exception locally, then throws a new exception that carries only the
            ' message, so callers lose the original exception type and stack trace.
            ClassSystem.WriteExceptionLogToLocalDB(ex, "GenPMEOMFeeAccrual : " & v_sFundGrpCode)
            Throw New Exception(ex.Message)
        End Try

        Return bStatus

    End Function

    ''' <summary>
    ''' Replaces the PMEOM payment staging table's contents with the given rows and runs the payment
    ''' journal procedure. It then rolls the trial balance and NAV for PMFEE_PMT from the earliest
    ''' date the procedure reports.
    ''' </summary>
    Public Function CreatePMPmtJournal(ByVal v_DT As dsSDFAccounting.BoDORDAVIOFeeAccrualEOMTmpPmtDataTable) As Boolean
        Dim bStatus As Boolean = False
        ' 01-JAN-3000 means no roll date and stays in place unless the procedure returns a row.
        Dim dtMin As Date = CDate("01-JAN-3000")
        Dim oAcc As New ClassAccounting
        Dim oSODEOD As New ClassSODEOD


        Using BigTransaction As New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 10, 0))
            Dim oTAAcc As New Global.RiskkSvc.dsSDFAccountingTableAdapters.BoDORDAVIOFeeAccrualEOMTmpPmtTableAdapter
            oTAAcc.Connection = GetConnection()
            ' DeleteAll empties the staging table before Update inserts the given rows, both
            ' inside the transaction. Update inserts only rows that are in the Added state.
            oTAAcc.DeleteAll()
            oTAAcc.Update(v_DT)

            Dim dtresult As New dsSDFAccounting.spCreateFeeAccrualPMEOMPmtJournalDataTable
            Dim ta As New dsSDFAccountingTableAdapters.spCreateFeeAccrualPMEOMPmtJournalTableAdapter
            ta.Connection = GetConnection()

            dtresult = ta.GetData(g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name)

            If dtresult.Rows.Count > 0 Then
                ' Only the MinRollDate of the first result row is read.
                dtMin = dtresult(0).MinRollDate
            End If

            BigTransaction.Complete()

        End Using

        ' The rolls are skipped when no rows were passed in or no date came back. They run after
        ' the commit, so a failed roll leaves the staged rows and journals in place.
        If v_DT.Rows.Count > 0 And dtMin <> CDate("01-JAN-3000") Then


            oAcc.RollTB(dtMin, "PMFEE_PMT", 1)


            'Roll PMEOM Trial Balance and NAV
            oSODEOD.RollNav(0, dtMin, "PMFEE_PMT", "", "", 1)
        End If
        bStatus = True

        Return bStatus

    End Function
#End Region

End Class
End Namespace
