Imports RiskkSvc.CommonBoaFunc
Imports System.Data
Imports RiskkSvc.CommonClass
Imports ValmeLor
Imports RiskkSvc.CommonGroupRefFunc
Imports System.Data.SqlClient
Imports System.Transactions
Imports RiskkSvc.dsSecurityTableAdapters
Imports RiskkSvc.DsSdfStaging.CONTRIBUTION_HISTDataTable
Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

    Private Sub CalcPerfFee(ByVal v_sFundCode As String, ByVal v_sMstFundCode As String, ByVal v_dGrossPerfFeePrice As Double,
                            ByVal v_dHWM As Double, ByVal v_dPerfFeeRate As Double, ByVal v_dHurdleRate As Double, ByVal v_dTotalUnits As Double,
                            ByVal v_dOvrPerfFee As Double, ByVal v_bGSTFlagPerfFee As Boolean, ByVal v_dMCR As Double, ByVal v_dNAV As Double,
                            ByRef r_dPerfFee As Double, ByRef r_dGSTPerfFee As Double, ByRef r_dPerfFeeC As Double, ByRef r_dGSTPerfFeeC As Double,
                            ByVal v_dOvrPerfFeeC As Double, ByVal v_bGSTFlagPerfFeeC As Boolean, ByVal v_dUnitsRedeem As Double,
                            ByVal v_iPubPriceRnd As Integer, ByVal v_sRoundOption As String, ByVal v_dGAV As Double, ByVal v_dtHWMDate As Date
            )
        r_dPerfFee = 0
        r_dGSTPerfFee = 0
        r_dPerfFeeC = 0
        r_dGSTPerfFeeC = 0
        Dim taUP As New DsProGenUpTableAdapters.spCalcUPPerfFeeTableAdapter
        Dim dtUP As New DsProGenUp.spCalcUPPerfFeeDataTable

        taUP.Connection = GetConnection()
        ' VarValDate, VarSetPerFeeCalcMethod, VarSetGSTFeeRate and VarUPSplitFeeCheckDate come
        ' from the instance and must be set before this call.
        dtUP = taUP.GetData(VarValDate, v_sFundCode, v_sMstFundCode, VarSetPerFeeCalcMethod, v_dGrossPerfFeePrice,
                            v_dHWM, v_dPerfFeeRate, v_dHurdleRate, VarSetGSTFeeRate, v_dTotalUnits,
                            v_dOvrPerfFee, v_bGSTFlagPerfFee, VarUPSplitFeeCheckDate, v_dMCR, v_dNAV, v_dUnitsRedeem, v_dOvrPerfFeeC, v_bGSTFlagPerfFeeC, v_iPubPriceRnd, v_sRoundOption, v_dGAV, v_dtHWMDate)

        ' Only a single result row is taken, and zero or several rows leave all four fees at the
        ' zero set above.
        If dtUP.Rows.Count = 1 Then
            r_dPerfFee = CDbl(dtUP(0).PerfFee)
            r_dGSTPerfFee = CDbl(dtUP(0).GSTPerfFee)
            r_dPerfFeeC = CDbl(dtUP(0).PerfFeeC)
            r_dGSTPerfFeeC = CDbl(dtUP(0).GSTPerfFeeC)
        End If
    End Sub

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    Private Sub GetMCFund()
        ' DTMCFund must already hold a table, since Clear is called on it before it is replaced.
        DTMCFund.Clear()
        DTMCFund = New DsProGenUp.BoAAAUPricingMultiClassSdfDataTable
        Dim taMCFund As New DsProGenUpTableAdapters.BoAAAUPricingMultiClassSdfTableAdapter

        taMCFund.Connection = GetConnection()
        DTMCFund = taMCFund.GetDataByBaseFund(VarFundCode, "")
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' Create new unit price record based on reference record of the reference fund and create record for Multiclass as well.
    ''' </summary>
    ''' <param name="v_sFundCode">Reference Fund</param>
    ''' <param name="v_dtValDate">Valuation Date</param>
    ''' <param name="v_sMultiClassFund">Multi Class Fund</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateMCCurUPTrn(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sMultiClassFund As String,
                                      ByVal v_dUnitRatio As Double, ByRef r_sMsg As String, ByRef r_sErrMesg As String) As Boolean

        ' Every path that finishes sets this to True, refusals included, so callers must read
        ' r_sErrMesg to tell a refusal from success.
        CreateMCCurUPTrn = False

        Dim taUP As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        Dim dtMCUP As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim dtUP As New DsProGenUp.BoAAAUPricingTrnDataTable
        ' Falls back to the valuation date when the class fund has no record on that date yet.
        Dim dtLastValDate As Date = v_dtValDate
        taUP.Connection = GetConnection()
        dtMCUP = taUP.GetDataByDateByFund(v_dtValDate, v_sMultiClassFund)
        If dtMCUP.Rows.Count > 0 Then
            'Exist a DB:B record or D:B record of the multiclass fund
            'Normally for DB:R record, a new records of all multiclass has been created upon updating the NAV or maybe updating other items.
            'So it is less possible record doesn't exist for the multiclass fund.
            'Only DB:B record exist, that mean record has been create but NAV not updated.
            'If still get DB:R record, 2 possibilities, either user partially reverse the record back to DB:R,
            'Or reverse the DB:B record back to DB:R and after that end up the function in create MC record before update NAV for refence fund.
            'To check carefully , possibility of partially reverse the record is higher
            If dtMCUP(0).CloseFlag = "CT" Then
                r_sErrMesg = v_sMultiClassFund & " dated " & v_dtValDate.ToString("d") & " already Closed. Unable to CREATE/MODIFY record."
                CreateMCCurUPTrn = True
                Exit Function
            End If
            ' Keeps the class record's own last valuation date when one already exists.
            dtLastValDate = dtMCUP(0).LastValDate
        End If

        dtUP = taUP.GetDataByDateByFund(v_dtValDate, v_sFundCode)
        If dtUP.Rows.Count > 0 Then
            'if v_dtValDate date close(not N) then there is no record for multi class fund 
            If dtUP(0).CloseFlag <> "N" Then
                r_sErrMesg = v_sFundCode & " dated " & v_dtValDate.ToString("d") & " already Closed. Unable to create record for the fund " & v_sFundCode & "."
                CreateMCCurUPTrn = True
                Exit Function
            End If
            ' The class record and the UPMethod change on the reference record are written inside
            ' one transaction scope.
            Dim tscope As New TransactionScope
            Using tscope
                Dim taFund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
                taFund.Connection = GetConnection()
                If Not UpdUPTrnMCCur(dtUP(0), v_sMultiClassFund, v_sFundCode, v_dtValDate, dtLastValDate, taFund.GetFundCurrency(v_sMultiClassFund), v_dUnitRatio, True, "CN", r_sMsg, r_sErrMesg) Then
                    ' A generic failure message is built only when the update left no message of
                    ' its own.
                    If Trim(r_sErrMesg) = "" Then
                        r_sErrMesg = "Fail - " & v_sMultiClassFund & " - " & r_sErrMesg
                    End If
                Else
                    ' The reference record is marked with UPMethod 2 only after the class record
                    ' was created.
                    dtUP(0).UPMethod = 2
                    taUP.Update(dtUP)
                End If
                ' Complete is reached whether or not the class update succeeded, so only an
                ' exception leaves the scope uncommitted.
                tscope.Complete()
            End Using
        Else
            r_sErrMesg = "Record not exist for the reference fund " & v_sFundCode & " dated " & v_dtValDate & ". " & vbNewLine &
                         "Unable to create record for the fund " & v_sMultiClassFund & "."
            CreateMCCurUPTrn = True
            Exit Function
        End If
        CreateMCCurUPTrn = True
    End Function
End Class
End Namespace
