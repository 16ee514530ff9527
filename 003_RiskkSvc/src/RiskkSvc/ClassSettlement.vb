Imports RiskkSvc.DsProGenBo
Imports RiskkSvc.DsProGenBoTableAdapters


Namespace RiskkSvc
Public Class ClassSettlement
    Friend TASettlement As New BoDORDAVIOSettlementTrnTableAdapter

    Function InitDRSettle(ByVal DTSettlement As BoDORDAVIOSettlementTrnDataTable) As BoDORDAVIOSettlementTrnRow
        'Instantiate Detail Row
        Dim DRSettlement As BoDORDAVIOSettlementTrnRow
        DRSettlement = DTSettlement.NewBoDORDAVIOSettlementTrnRow()
        Return DRSettlement
    End Function

    Sub AddSettlement(ByVal v_sFundCode As String, ByVal v_sStockCode As String, _
                      ByVal v_sBankAccNo As String, ByVal v_sSettCurr As String, ByRef DTSettlement As DsProGenBo.BoDORDAVIOSettlementTrnDataTable, ByRef DRSettlement As BoDORDAVIOSettlementTrnRow, ByVal v_sInvType As String)

        Dim oCAcc As New ClassAccounting

        '***Default Cash Account to be used for ALL Voucher Settlements
        Call oCAcc.GetSettAccGLCode(v_sFundCode, v_sStockCode, v_sBankAccNo, v_sInvType, v_sSettCurr)

        With DRSettlement
            .BankGL = oCAcc.AccSettBankGL
            .FXGainsGL = oCAcc.AccSettFXGainsGL
            .FCSettGL = oCAcc.AccSettGL
            .FCSettCostGL = oCAcc.AccSettCostGL
            .BCC = "N/A"
        End With

        DTSettlement.Rows.Add(DRSettlement)

    End Sub

    Sub CommitSettlement(ByRef DTSettlement As BoDORDAVIOSettlementTrnDataTable)
        '*** Update Persistant Table
        TASettlement.Connection = RiskkCommon.GetConnection

        '12 Jan 2017 - added back-date checking to avoid system delete of recent settlement amount in SP(), if later than prior MonthEnd
        For i As Integer = 0 To DTSettlement.Rows.Count - 1
            If DTSettlement(i).AccDate < GetBoBizDate(GetFundCycle(DTSettlement(i).qFundCode)) Then
                Dim sStock As String = GetDesc("qStockCode", "BoDORDAVIOPositionTrn", "SettleID", DTSettlement(i).qSettleID, "")
                If sStock = "0" Then sStock = ""
                ClassSystem.AddBoDORDAVIORollPendingList(0, DTSettlement(i).qFundCode, sStock, DTSettlement(i).AccDate, "Back-dated Settlement", "SET")
            End If
        Next
        '2015-03-18 Validate settlement amount with GL Code. check if amount equals to 0, if yes, then blank out corresponded GL. This will handle old trade settled with smaller number.

        For ii = 0 To DTSettlement.Rows.Count - 1
            If DTSettlement(ii).BankedAmt = 0 Then DTSettlement(ii).BankGL = ""
            If DTSettlement(ii).SettleAmt = 0 Then DTSettlement(ii).SettleGL = ""
            If DTSettlement(ii).FXGainsAmt = 0 Then DTSettlement(ii).FXGainsGL = ""
            If DTSettlement(ii).FCSettAmt = 0 Then DTSettlement(ii).FCSettGL = ""
            If DTSettlement(ii).FCSettCostAmt = 0 Then DTSettlement(ii).FCSettCostGL = ""
        Next
        TASettlement.Update(DTSettlement)
        '****Initialize Settlement Table
        DTSettlement = New BoDORDAVIOSettlementTrnDataTable

    End Sub

    Sub AutoSettle(ByVal v_sTrnID As String, ByVal v_dSettleAmt As Double, ByVal v_dAdjustment As Double, ByVal v_bBackDated As Boolean, ByVal v_dtAccDate As Date, Optional ByVal v_sPayMode As String = "DDT", Optional ByVal v_sPayRef As String = "", Optional ByVal v_sRemarks As String = "", Optional ByVal v_bIgnoreEODFlag As Boolean = False)

        Dim asSimSettle(1) As String
        asSimSettle(0) = v_sTrnID & "," & v_dSettleAmt & "," & v_dAdjustment & ",," & "CSH" '9 Feb 2016: tag AccType for auto settle for cash deposit/withdrawal

        Dim oSimSettle As New ClassSimSettlement
        Dim lResult As Integer
        Dim bResult As Boolean
        bResult = oSimSettle.UpdateSimSettle(asSimSettle, v_bBackDated, v_dtAccDate, v_sPayMode, v_sPayRef, v_sRemarks, v_bIgnoreEODFlag, 0, lResult)
        If bResult = False Then
            Throw New Exception("Settlement Error")
        End If
    End Sub

    Public Sub EODAutoSettlement(ByVal v_dtPayDateSett As Date, ByVal v_bBackDated As Boolean)
        Dim TADistDetail As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        TADistDetail.Connection = RiskkCommon.GetConnection
        Dim DTDistDetail As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DistFundView As New DataTable
        Dim dtPayDateMinMthEnd As Date
        Dim oAcc As New ClassAccounting
        Dim i As Integer = 0

        If Not v_bBackDated Then
            DTDistDetail = TADistDetail.GetDataByPayDate(v_dtPayDateSett)
        Else
            DTDistDetail = TADistDetail.GetDataByPayDateNCrossMthEnd(v_dtPayDateSett, g_CompanyID)
        End If

        If DTDistDetail.Rows.Count > 0 Then
            For Each DRDistDetail In DTDistDetail
                If DRDistDetail.qTrnCode <> "CB" And DRDistDetail.qTrnCode <> "CC" Then '4 Feb 2016: Exclude CB & CC to avoid wrong revv var & wrong cash valuation  
                    AutoSettle(DRDistDetail.qEventTrxID, DRDistDetail.SCNetProceed, 0, v_bBackDated, CDate(IIf(v_bBackDated, DRDistDetail.PayDate, v_dtPayDateSett)), "DDT", "", "EOD auto settlement")
                    i += 1
                End If
            Next
            If v_bBackDated = True Then
                DistFundView = DTDistDetail.DefaultView.ToTable(True, "qFundCode")
                For j As Integer = 0 To DistFundView.Rows.Count - 1
                    dtPayDateMinMthEnd = CDate(DTDistDetail.Compute("Min(PayDate)", "qFundCode = '" & DistFundView(j)("qFundCode") & "'"))
                    If dtPayDateMinMthEnd < v_dtPayDateSett Then
                        '2 Feb 2020: no restriction on how far back the back-date may roll, to improve EOD workflow.
                        'PREREQUISITE: ensure pRollTBFromMthEnd sp always delete TB data > given month-end date
                        Call oAcc.RollTB(dtPayDateMinMthEnd, DistFundView(j).Item("qFundCode"), 0)
                    End If
                Next
            End If
        End If
    End Sub


End Class
End Namespace
