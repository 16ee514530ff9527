' Builds, stores and cancels fund position transaction rows and posts position transactions
' through ClassEquity. GetUTFOrderList makes one blank row for each fund in a fund group. A caller
' fills those rows and passes them to SaveUTFFoTrn. SaveUTFFoTrn loads or creates each row, seeds
' new rows with InitUTFFoTrn, and lets UpdateUTFFoTrn apply the shared fields and signed amounts.
' It saves all rows inside one TransactionScope. SaveUTFPositionTrn can reverse an earlier event
' and then posts a fresh transaction under a new run number.
Imports System.ServiceModel

Namespace RiskkSvc
Public Class ClassUTF
    ''' <summary>
    ''' Returns one unsaved row for each fund assigned to vs_FundGrp, with zero amounts, blank codes
    ''' and Uploaded "F". An empty group gives an empty table.
    ''' </summary>
    Public Shared Function GetUTFOrderList(ByVal vs_FundGrp As String) As DsProUTFFo.FoUTFPositionTrnDataTable
        Dim DT As New DsProUTFFo.FoUTFPositionTrnDataTable
        Dim NR As DsProUTFFo.FoUTFPositionTrnRow
        Dim DTFund As New dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable
        Dim DRFund As dsSDFTran.aaDORDAVIOFundGrpAssignSdfRow
        Dim DaFund As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter
        ' The adapter needs its connection set before GetDataByFundGrp runs.
        DaFund.Connection = RiskkCommon.GetConnection
        DTFund = DaFund.GetDataByFundGrp(vs_FundGrp)

        Dim vl_iCnt As Integer = 0
        For Each DRFund In DTFund.Rows
            NR = DT.NewFoUTFPositionTrnRow
            NR.qTrnCode = ""
            NR.qFundCode = DRFund.qFundCode
            NR.qStockCode = ""
            ' All three dates take the business date from GetBoBizDate(0, 0). ValueDate and
            ' SettleDate copy it rather than calling again.
            NR.TradeDate = RiskkUtility.GetBoBizDate(0, 0)
            NR.ValueDate = NR.TradeDate
            NR.SettleDate = NR.TradeDate
            NR.ReconKey = ""
            NR.UpfrontRate = 0
            NR.TranPrice = 0
            NR.GrossProceed = 0
            NR.TranCost = 0
            NR.NetProceed = 0
            NR.UpfrontCharge = 0
            NR.Uploaded = "F"
            NR.qBreachID = ""
            NR.qApprovalID = ""
            ' These rows use a fixed 1-Jan-1900 date, while InitUTFFoTrn uses g_dtDefaultDate.
            NR.ApprovedDate = CDate("1-Jan-1900")
            NR.ApprovedBy = ""
            NR.qOrderBreachID = ""
            NR.DealerKeyInDate = CDate("1-Jan-1900")
            NR.DealerKeyInBy = ""
            NR.KeyInDate = CDate("1-Jan-1900")
            NR.KeyInBy = ""
            DT.Rows.Add(NR)
            vl_iCnt = vl_iCnt + 1
        Next

        Return DT
    End Function

    ''' <summary>
    ''' Sets every column to empty, zero or g_dtDefaultDate so a new row has no unset fields.
    ''' UpdateUTFFoTrn writes amount columns only when Uploaded is "O" or "F", so new rows rely on
    ''' these defaults for the rest.
    ''' </summary>
    Public Sub InitUTFFoTrn(ByRef r_DR As DsProUTFFo.FoUTFPositionTrnRow)
        With r_DR
            .qUTFTrnID = ""
            .qUTFOrderID = ""
            .qTrnCode = ""
            .qFundCode = ""
            .qStockCode = ""
            .TradeDate = g_dtDefaultDate
            .ValueDate = g_dtDefaultDate
            .SettleDate = g_dtDefaultDate
            .qCPCode = ""
            .ReconKey = ""
            .OrderUnit = 0
            .OrderProceed = 0
            .TranPrice = 0
            .TranUnit = 0
            .GrossProceed = 0
            .TranCost = 0
            .NetProceed = 0
            .UpfrontRate = 0
            .UpfrontCharge = 0
            .BankCharges = 0
            .ExchgRateSF = 0
            .Remarks = ""
            .Uploaded = ""
            .ErrDesc = ""
            .qBreachID = ""
            .qApprovalID = ""
            .ApprovedDate = g_dtDefaultDate
            .ApprovedBy = ""
            .qOrderBreachID = ""
            .DealerKeyInDate = g_dtDefaultDate
            .DealerKeyInBy = ""
            .KeyInDate = g_dtDefaultDate
            .KeyInBy = ""
        End With
    End Sub


    ''' <summary>
    ''' Each row of v_DT supplies its own qUTFTrnID, qFundCode, OrderUnit, OrderProceed, TranUnit,
    ''' NetProceed and ExchgRateSF. The other arguments apply to every row. An exception before
    ''' Complete leaves the scope uncommitted, so the batch rolls back together. An empty v_DT still
    ''' returns True.
    ''' </summary>
    Public Function SaveUTFFoTrn(ByVal v_DT As DataTable, ByVal v_sUTFOrderID As String, ByVal v_sStockCode As String, _
                              ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dPrice As Double, _
                              ByVal v_sUploaded As String, ByVal v_sRemarks As String, ByVal v_sCPCode As String) As Boolean
        Dim vl_bAns As Boolean = False
        Dim aScope As New System.Transactions.TransactionScope
        Using aScope
            Dim vl_sUTFTrnID As String
            Dim DR As DsProUTFFo.FoUTFPositionTrnRow
            Dim DT As New DsProUTFFo.FoUTFPositionTrnDataTable
            Dim Da As New Global.RiskkSvc.DsProUTFFoTableAdapters.FoUTFPositionTrnTableAdapter
            Da.Connection = RiskkCommon.GetConnection
            If v_DT.Rows.Count > 0 Then
                ' A blank order ID gets one new "UOR" run number, and every row in this batch
                ' shares it.
                If v_sUTFOrderID = "" Then
                    v_sUTFOrderID = RiskkUtility.RiskkRunNo(g_CompanyID, "UOR")
                End If
                For iCnt As Integer = 0 To v_DT.Rows.Count - 1
                    vl_sUTFTrnID = v_DT.Rows(iCnt).Item("qUTFTrnID")
                    ' A blank transaction ID marks a new row and receives its own "UTF" run
                    ' number.
                    If vl_sUTFTrnID = "" Then
                        vl_sUTFTrnID = RiskkUtility.RiskkRunNo(g_CompanyID, "UTF")
                    End If
                    ' If a row with this ID already exists it is reused, which turns the save into
                    ' an update. Otherwise a fresh row is initialised.
                    DT = Da.GetDataByUTFTrnID(vl_sUTFTrnID)
                    If DT.Rows.Count = 0 Then
                        DR = DT.NewFoUTFPositionTrnRow
                        'Default Value (Ini Only)
                        InitUTFFoTrn(DR)
                    Else
                        DR = DT(0)
                    End If
                    UpdateUTFFoTrn(DR, vl_sUTFTrnID, v_sUTFOrderID, v_DT.Rows(iCnt).Item("qFundCode"), _
                                   v_sStockCode, v_sTrnCode, v_dtTradeDate, v_dtValueDate, v_dtSettleDate, v_dPrice, _
                                   v_DT.Rows(iCnt).Item("OrderUnit"), v_DT.Rows(iCnt).Item("OrderProceed"), _
                                   v_DT.Rows(iCnt).Item("TranUnit"), v_DT.Rows(iCnt).Item("NetProceed"), _
                                   v_DT.Rows(iCnt).Item("ExchgRateSF"), v_sUploaded, v_sRemarks, v_sCPCode)
                    ' A new row is still outside DT here, so the count is still 0 and the row is
                    ' added for insert. An existing row is already DT(0) and is saved as an
                    ' update.
                    If DT.Rows.Count = 0 Then
                        DT.Rows.Add(DR)
                    End If
                    ' Each row is written as soon as it is built, but all writes share the
                    ' surrounding transaction.
                    Da.Update(DT)
                Next
            End If
            vl_bAns = True
            ' Reached only when no exception occurred. Disposing the scope after Complete commits
            ' the work.
            aScope.Complete()
        End Using
        Return vl_bAns
    End Function

    ''' <summary>
    ''' The sign comes from the transaction code: "UP" gives +1, "US" gives -1, and any other code
    ''' keeps +1. Uploaded "O" writes order figures, and "F" writes transaction figures plus the
    ''' dealer stamp. Other Uploaded values leave amounts unchanged. For example, "US" with "O",
    ''' OrderUnit 100 and OrderProceed 500 stores -100 and 500, so units and cash always carry
    ''' opposite signs.
    ''' </summary>
    Public Sub UpdateUTFFoTrn(ByRef r_DR As DsProUTFFo.FoUTFPositionTrnRow, _
                              ByVal v_sTrnID As String, ByVal v_sOrderID As String, ByVal v_sFundCode As String, _
                              ByVal v_sStockCode As String, ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, _
                              ByVal v_dtValDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dPrice As Double, _
                              ByVal v_dOrderUnit As Decimal, ByVal v_dOrderProceed As Decimal, _
                              ByVal v_dTranUnit As Decimal, ByVal v_dNetProceed As Decimal, ByVal v_dExchgRateSF As Double, _
                              ByVal v_sUploaded As String, ByVal v_sRemarks As String, ByVal v_sCPCode As String)

        Dim vl_iChgSignage As Integer = 1
        Select Case v_sTrnCode
            Case "UP"
                vl_iChgSignage = 1
            Case "US"
                vl_iChgSignage = -1
        End Select
        With r_DR
            .qUTFTrnID = v_sTrnID
            .qUTFOrderID = v_sOrderID
            .qFundCode = v_sFundCode
            .qStockCode = v_sStockCode
            .qTrnCode = v_sTrnCode
            .TradeDate = v_dtTradeDate
            .ValueDate = v_dtValDate
            .SettleDate = v_dtSettleDate
            .TranPrice = v_dPrice
            .Remarks = v_sRemarks
            .qCPCode = v_sCPCode
            Select Case v_sUploaded
                Case "O"
                    .OrderUnit = vl_iChgSignage * v_dOrderUnit
                    .OrderProceed = -vl_iChgSignage * v_dOrderProceed
                Case "F"
                    .TranUnit = vl_iChgSignage * v_dTranUnit
                    ' Every cash field comes from NetProceed. TranCost follows the unit sign,
                    ' while GrossProceed and NetProceed take the opposite sign. For example, "UP"
                    ' with 1000 stores TranCost 1000, GrossProceed -1000 and NetProceed -1000.
                    .TranCost = vl_iChgSignage * v_dNetProceed
                    .GrossProceed = -vl_iChgSignage * v_dNetProceed
                    .NetProceed = -vl_iChgSignage * v_dNetProceed
                    .ExchgRateSF = v_dExchgRateSF
                    .DealerKeyInDate = RiskkUtility.G_dtSysNow
                    ' ServiceSecurityContext.Current is null outside a secured WCF operation, so
                    ' this method needs one to record the user.
                    .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            End Select
            .Uploaded = v_sUploaded
            .KeyInDate = RiskkUtility.G_dtSysNow
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
        End With
    End Sub
    ''' <summary>
    ''' Sets the status of one transaction to "C" through the adapter query. An exception skips
    ''' Complete and propagates, so nothing commits.
    ''' </summary>
    Public Function CancelFOUTFTrn(ByVal v_sUTFTrnID As String) As Boolean
        Dim vl_bAns As Boolean = False
        Dim aScope As New System.Transactions.TransactionScope
        Using aScope
            Dim Da As New Global.RiskkSvc.DsProUTFFoTableAdapters.FoUTFPositionTrnTableAdapter
            Da.Connection = RiskkCommon.GetConnection
            Da.UpdateStatusByUTFTrnID("C", v_sUTFTrnID)
            vl_bAns = True
            aScope.Complete()
        End Using
        Return vl_bAns
    End Function
    Public Function SaveUTFPositionTrn(ByVal v_Delete As Integer, ByVal v_qTrnCode As String, ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qCPCode As String, _
                                        ByVal v_CustodianCode As String, ByVal v_UnitFaceValue As Double, ByVal v_TranPrice As Double, ByVal v_WSPrice As Double, ByVal v_WSProfit As Double, _
                                        ByVal v_WSSettledValue As Double, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_MarriedDeal As String, _
                                        ByVal v_TradeDate As Date, ByVal v_PayDate As Date, ByVal v_AccDate As Date, _
                                        ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, _
                                        ByVal v_GSTRevCharge As Double, ByVal v_CustodianFeeCC As Double, ByVal v_SettCurrency As String, ByVal v_ExchgRateSF As Double, _
                                        ByVal v_Status As String, Optional ByRef v_sErrMsg As String = "") As Boolean
        Dim ClassEQ As New ClassEquity
        Dim clssSODEOD As New ClassSODEOD
        ' The company's rounding decimal places and rounding option are read once and passed to
        ' ExecuteEqtTran.
        Dim vl_iExcessCostDecPoint As Integer = RiskkUtility.GetSetting(g_CompanyID, "RoundDecPoint")
        Dim vl_iExcessCostRoundOpt As Integer = RiskkUtility.GetSetting(g_CompanyID, "RoundOption")

        Dim vl_sTranID As String
        Dim vl_sBOSystemDate As Date

        vl_sTranID = v_qEventTrxID
        ' The close cycle of this fund and stock decides which business date is used for the
        ' reversal and the new posting.
        vl_sBOSystemDate = RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(v_qFundCode, v_qStockCode), 0)
        ' A reversal happens only when an event ID is given and v_Delete is positive. An edit
        ' therefore means reversing the old event and then posting again.
        If Len(vl_sTranID) > 0 And v_Delete > 0 Then
            Dim clsRever As New ClassReverse
            clsRever.TranReverse(vl_sTranID, v_AccDate, vl_sBOSystemDate)
        End If
        ' A new "UTF" run number is always generated, so a replacement never reuses the reversed
        ' event's ID.
        vl_sTranID = RiskkUtility.RiskkRunNo(g_CompanyID, "UTF")

        ClassEQ.ExecuteEqtTran(vl_sTranID, v_qTrnCode, v_qFundCode, v_qStockCode, v_TradeDate, _
                                            v_ExchgRateSF, CDec(v_UnitFaceValue), CDec(v_SCNetProceed), v_qCPCode, _
                                            0, 0, 0, 0, 0, v_CustodianCode, 0, v_PayDate, _
                                            "NO", v_TranPrice, "", vl_sBOSystemDate, _
                                            ServiceSecurityContext.Current.PrimaryIdentity.Name, False, v_AccDate, _
                                            1D, "", "", "", 0, 0, 0, 0, "", g_dtDefaultDate, _
                                            vl_iExcessCostDecPoint, vl_iExcessCostRoundOpt, 0, False, _
                                            0, 0, 0, 0, 0, 0, 0, 0, 0, g_dtDefaultDate, "", 0, "")

        ' When the accounting date differs from the business date, RollEQT runs from v_AccDate for
        ' this fund and stock.
        If v_AccDate <> vl_sBOSystemDate Then
            ClassEQ.RollEQT(v_AccDate, v_qFundCode, v_qStockCode, "", True, False, 0)
        End If
        Return True
    End Function

End Class
End Namespace
