Imports ValmeLor.RiskkConstant
Imports ValmeLor
Namespace RiskkSvc
''' <summary>
''' Fills the valuation fields of one capital transaction row according to its qTrnCode and writes
''' them back onto that row.
''' </summary>
Public Class ClassCapitalCalValue
    Public CAPTrn As New ClassCapitalTransaction

    Public CapMst As ClassMaster
    Private DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
    Private TAMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter

    Public VarsMesg As String
    Public VarsErrMesg As String
    Public VarsFundCurr As String
    Public VarsStockCurr As String

    Public dMasterUnitFaceValue As Double
    Public dMasterCostSC As Double
    Public dMasterCostFC As Double

    Public dCalTotUFV As Double
    Public dCalUFV As Double
    Public dCalProceed As Double
    Public dCalCostSC As Double
    Public dCalCostFC As Double

    'FXID 2616 Declaration for class layer
    Public dCalTrnBuyCap As Double
    Public dCalTrnIncome As Double
    Public dCalTrnGains As Double

    Public dCalMstCostSC As Double
    Public dCalMstCostFC As Double

    ''' <summary>
    ''' Changes r_DRTran in place. Codes other than those listed below leave the amounts untouched.
    ''' It always returns True, so any failure shows up as an exception.
    ''' </summary>
    Public Function CalValue(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, _
                             ByVal v_dCostFCFrmScr As Double, _
                             ByVal v_sProceedType As String, _
                             ByVal v_sMasterID As String) As Boolean

        VarsFundCurr = GetFundCurrency(r_DRTran.qFundCode)
        VarsStockCurr = GetStockCurrency(r_DRTran.qStockCode)
        TAMstHst.Connection = RiskkCommon.GetConnection()

        ' A zero ExchgRateSF counts as missing, and the rate is then looked up for the accounting
        ' date. A non-zero rate passed in is kept as it is.
        If r_DRTran.ExchgRateSF = 0 Then 'the fxrate from frontend should be pass here or will get again the exchange rate and assign to the calculation
            VarsMesg = ""
            VarsErrMesg = ""
            r_DRTran.ExchgRateSF = GetExchgRate(r_DRTran.AccDate, VarsFundCurr, VarsStockCurr, 1, "T", 3, VarsMesg, VarsErrMesg, GetFundFxSource(r_DRTran.qFundCode))
            If Trim(VarsErrMesg) <> "" Then
                Throw New Exception(VarsErrMesg)
            End If
        End If

        Dim dUFV As Double = 0  'Unit Face Value
        Dim dSCNT As Double = 0  'SC Net Proceed
        Dim dCostSC As Double = 0 'CostSC
        Dim dCostFC As Double = 0 'CostFC
        Dim dSCGProceed As Double = 0 'SC Gross Proceed
        Dim dTrnIncome As Double = 0
        Dim dCapital As Double = 0
        Dim dWSSettledValue As Double = 0

        Select Case r_DRTran.qTrnCode

            Case "CR", "CI"
                ' Contributions always store positive amounts, whatever sign was entered.
                dUFV = Math.Abs(r_DRTran.UnitFaceValue) 'in local currency
                dSCNT = Math.Abs(r_DRTran.SCNetProceed)
                dWSSettledValue = Math.Abs(r_DRTran.WSSettledValue)

                'the code for AFX Merger
                If (r_DRTran.qTrnCode = "CI" Or (r_DRTran.qTrnCode = "CR" And r_DRTran.SettCurrency <> GetFundCurrency(r_DRTran.qFundCode))) Then
                    dCostSC = -CDec(dUFV)
                    dCostFC = v_dCostFCFrmScr  'in fund currency
                ElseIf (r_DRTran.qTrnCode = "CB" Or r_DRTran.qTrnCode = "CD") And r_DRTran.SettCurrency <> GetFundCurrency(r_DRTran.qFundCode) Then
                    dCostSC = -Math.Abs(r_DRTran.SCNetProceed)
                    dCostFC = v_dCostFCFrmScr  'in fund currency
                Else
                    dCostSC = v_dCostFCFrmScr  'in fund currency
                    dCostFC = v_dCostFCFrmScr 'in fund currency
                End If

                ' The gross proceed mirrors the settlement cost, e.g. UnitFaceValue 1000 gives
                ' CostSC -1000 and SCGrossProceed 1000.
                dSCGProceed = -1 * dCostSC
                dCapital = dCostFC

                Call CalCapTranPara(r_DRTran, dUFV, dSCNT, dCostSC, dCostFC, dSCGProceed, 0, 0, dCapital, dWSSettledValue)

            Case "CW", "CN" 'CW / CN
                ' Withdrawals always store negative amounts, e.g. 500 or -500 both become -500, so
                ' CostSC ends up 500 and SCGrossProceed -500.
                dUFV = -Math.Abs(r_DRTran.UnitFaceValue) 'in local currency
                dSCNT = -Math.Abs(r_DRTran.SCNetProceed)
                dWSSettledValue = -Math.Abs(r_DRTran.WSSettledValue)

                'the code for call at cost brought account into fund currency
                If (r_DRTran.qTrnCode = "CC") Then
                    dCostSC = Math.Abs(r_DRTran.SCNetProceed)
                Else
                    dCostSC = -CDec(dUFV) 'we have to do like this, because the SCNP is wrong. we suppose -UFV is the same result as SCNP
                End If

                dCostFC = Math.Abs(v_dCostFCFrmScr) 'in fund currency
                dSCGProceed = -dCostSC  'in local SC

                ' An empty proceed type counts as capital. Any other type books the whole
                ' fund-currency cost as income.
                If v_sProceedType = "CAPT" Or v_sProceedType = "" Then
                    dCapital = dCostFC
                    dTrnIncome = 0
                Else
                    dCapital = 0
                    dTrnIncome = Math.Abs(dCostFC)
                End If

                Call CalCapTranPara(r_DRTran, dUFV, dSCNT, dCostSC, dCostFC, dSCGProceed, dTrnIncome, 0, dCapital, dWSSettledValue)

            Case "CE", "CB", "CD", "CC", "CF"
                'change to CE , CB, CD, CC, CF
                dUFV = r_DRTran.UnitFaceValue   'its in the local currency.
                dSCNT = r_DRTran.SCNetProceed   'calculating is not correct, it will take the IncomeInstance to minus. but change the calculation will also has a error, so just leave it.
                dWSSettledValue = r_DRTran.WSSettledValue
                'in local currency

                'the code for call at cost brought account into fund currency
                If r_DRTran.SettCurrency <> GetFundCurrency(r_DRTran.qFundCode) Then
                    dCostSC = -(r_DRTran.SCNetProceed)
                    dCostFC = -v_dCostFCFrmScr
                Else
                    dCostSC = -(r_DRTran.SCNetProceed)
                    dCostFC = -v_dCostFCFrmScr
                End If

                dSCGProceed = -1 * dCostSC

                ' CB, CD and CE always book to capital. Only CC and CF can go to income.
                If v_sProceedType = "CAPT" Or v_sProceedType = "" Or r_DRTran.qTrnCode = "CB" Or r_DRTran.qTrnCode = "CD" Or r_DRTran.qTrnCode = "CE" Then
                    dCapital = dCostFC
                    dTrnIncome = 0
                Else
                    dCapital = 0
                    dTrnIncome = dCostFC
                End If

                Call CalCapTranPara(r_DRTran, dUFV, dSCNT, dCostSC, dCostFC, dSCGProceed, dTrnIncome, 0, dCapital, dWSSettledValue)

        End Select

        Return True

    End Function

    ''' <summary>
    ''' Writes the computed amounts onto the row. Amortisation, expenses and FX gain or loss are
    ''' always reset to zero.
    ''' </summary>
    Private Sub CalCapTranPara(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, _
                                ByVal v_dUnitFaceValue As Double, _
                                ByVal v_dSCNetProceed As Double, _
                                ByVal v_dCostSC As Double, _
                                ByVal v_dCostFC As Double, _
                                ByVal v_dSCGrossProceed As Double, _
                                ByVal v_dIncome As Double, _
                                ByVal v_dGains As Double, _
                                ByVal v_dCapital As Double, _
                                ByVal v_dWSSettleValue As Double)

        r_DRTran.UnitFaceValue = v_dUnitFaceValue
        r_DRTran.SCNetProceed = v_dSCNetProceed
        r_DRTran.WSSettledValue = v_dWSSettleValue

        ' The control amount is the negated net proceed, e.g. 1000 gives -1000.
        r_DRTran.TranSCControl = -r_DRTran.SCNetProceed

        ' Only one of TranBuyCapital or TranIncome is set, and the other keeps its earlier value.
        ' A zero capital goes to income, so when both are zero TranProceed becomes 0.
        If v_dCapital <> 0 Then
            r_DRTran.TranBuyCapital = v_dCapital
            r_DRTran.TranProceed = -r_DRTran.TranBuyCapital
        Else
            r_DRTran.TranIncome = v_dIncome
            r_DRTran.TranProceed = -r_DRTran.TranIncome
        End If

        r_DRTran.CostSC = v_dCostSC
        r_DRTran.CostFC = v_dCostFC
        r_DRTran.TranGains = v_dGains

        r_DRTran.TranAmortAccre = 0
        r_DRTran.TranExpenses = 0
        r_DRTran.TranFXGnL = 0

        r_DRTran.SCGrossProceed = v_dSCGrossProceed

        ' This is called last, after every field above has been written on the row it receives.
        Dim CT As New ClassTransaction
        CT.SetTranCurCtrl(r_DRTran.SettCurrency, GetFundCurrency(r_DRTran.qFundCode), r_DRTran)

    End Sub

End Class
End Namespace
