' Builds, saves and prepares equity transactions. InitFOTranRow returns a detached front-office
' row with a non-null default in every column. UpdateFoEqtTrn fills the server-derived fields (run
' number, issuer, issuer group, manager, caller identity and time), attaches the row if needed and
' writes it through the table adapter. UpdateEqtTransaction assigns event and master IDs to a
' back-office row, resets its settlement and reversal fields and hands it to AddTran.
' CheckEqtTrnMandatory checks the sign of proceeds and cost for each transaction code.
Namespace RiskkSvc
Public Class ClassEqtTransaction
    Inherits ClassTransaction

    Sub New()
    End Sub

    ''' <summary>
    ''' The row comes from a new table but is never added to it, so it stays Detached until
    ''' UpdateFoEqtTrn attaches it.
    ''' </summary>
    Function InitFOTranRow() As DsProEqtFo.FoEqtPositionTrnRow

        Dim v_Dt As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim v_Dr As DsProEqtFo.FoEqtPositionTrnRow
        v_Dr = v_Dt.NewFoEqtPositionTrnRow

        v_Dr.GTC = 0
        v_Dr.qOrderID = " " ' Cannot set NULL to update DB
        v_Dr.qStkTrnID = ""
        v_Dr.OrderGrpID = ""
        v_Dr.qTrnCode = ""
        v_Dr.qFundCode = ""
        v_Dr.qStockCode = ""
        v_Dr.SettCurrency = ""
        v_Dr.OrderQty = 0
        v_Dr.OrderMV = 0
        v_Dr.OrderCost = 0
        v_Dr.OrderPrice = 0
        v_Dr.qIssuerCode = ""
        v_Dr.qIssuerGrpCode = ""
        v_Dr.AlloQty = 0
        v_Dr.AlloMv = 0
        v_Dr.AlloCost = 0
        v_Dr.AlloPrice = 0
        v_Dr.GrossProceed = 0
        v_Dr.NetProceed = 0
        v_Dr.TradeDate = g_dtDefaultDate
        v_Dr.SettleDate = g_dtDefaultDate
        v_Dr.ValueDate = g_dtDefaultDate
        v_Dr.qOrderBreachID = "N/A"
        v_Dr.qAlloBreachID = "N/A"
        v_Dr.qManagerCode = ""
        v_Dr.MarriedDeal = "NO"
        v_Dr.MarriedBroRate = 0
        v_Dr.qCPCode = ""
        v_Dr.ExchgRateSF = 0
        v_Dr.BrokerageFee = 0
        v_Dr.ClearingFee = 0
        v_Dr.StampDuty = 0
        v_Dr.CustodianCode = ""
        v_Dr.Uploaded = ""
        v_Dr.Inactive = 0
        v_Dr.ErrDesc = ""
        v_Dr.Remark = ""
        v_Dr.ApprovedDate = g_dtDefaultDate
        v_Dr.ApprovedBy = "N/A"
        v_Dr.OrderChannel = "Manual"
        v_Dr.DealerKeyInDate = g_dtDefaultDate
        v_Dr.DealerKeyInBy = ""
        v_Dr.KeyInDate = g_dtDefaultDate
        v_Dr.KeyInBy = ""

        Return v_Dr

    End Function

    Function UpdateFoEqtTrn(v_DR As DsProEqtFo.FoEqtPositionTrnRow) As DsProEqtFo.FoEqtPositionTrnRow

        Dim v_FoEqtTa = New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        v_FoEqtTa.Connection = FendarenCommon.GetConnection

        ' The issuer group lookup on the next line is keyed on this issuer code, so the
        ' stock-to-issuer lookup must run first.
        Dim v_sIssuerCode As String = FendarenUtility.GetDesc("qIssuerCode", "aaDORDAVIOSecuritySDF", "qStockCode", v_DR.qStockCode)
        Dim v_sIssuerGrp As String = FendarenUtility.GetDesc("qIssuerGrpCode", "aaDORDAVIOIssuerSdf", "qIssuerCode", v_sIssuerCode)

        With v_DR
            ' A new run number is drawn on every call, so saving the same row twice replaces its
            ' qStkTrnID. It needs a service call that carries a security context, because the
            ' caller's identity name is read from ServiceSecurityContext.Current.
            .qStkTrnID = FendarenUtility.RiskkRunNo(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, "EQT")
            .qIssuerCode = v_sIssuerCode
            .qIssuerGrpCode = v_sIssuerGrp
            .qManagerCode = FendarenUtility.GetDesc("qManagerCode", "aaDORDAVIOFundSDf", "qFundCode", .qFundCode)
            .Inactive = 0
            .ErrDesc = ""
            .ApprovedDate = g_dtDefaultDate
            .ApprovedBy = "N/A"
            .qAlloBreachID = "N/A"
            .GTC = 0
            .OrderChannel = "Manual"
            ' Both the dealer and key-in fields take the caller's identity and the same system
            ' time.
            .DealerKeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            .DealerKeyInDate = FendarenUtility.G_dtSysNow
            .KeyInDate = FendarenUtility.G_dtSysNow
            ' Update only writes rows that belong to a table. Adding a detached row here marks it
            ' Added, so the adapter inserts it. A row that is already attached is saved according
            ' to its existing state.
            If .RowState = DataRowState.Detached Then .Table.Rows.Add(v_DR)
        End With

        'update to table
        v_FoEqtTa.Update(v_DR)
        Return v_DR
    End Function

    ''' <summary>
    ''' Copy OrderTrn from Order Book(TO,GPT,CLOSING)
    ''' </summary>
    ''' <param name="r_DTTran"></param>
    ''' <param name="r_DRTran"></param>
    ''' <param name="v_sMergeEvtID"></param>
    ''' <remarks></remarks>
    Public Sub UpdateEqtTransaction(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow _
                               , Optional v_sMergeEvtID As String = "", Optional v_sSettCur As String = "")
        ' The fund's EQTProcess setting picks how qMasterID is built below. CType throws if the
        ' looked-up value is not numeric.
        Dim v_EqtCalc As New EqtCalValue
        Dim v_iProcessEQTLevel As Integer = CType(FendarenUtility.GetDesc("EQTProcess", "aaDORDAVIOFundSdf", "qFundCode", r_DRTran.qFundCode), Integer)

        With r_DRTran
            ' A merge event ID, when given, is used as is. Otherwise corporate-action codes always
            ' get a fresh ID: the "EQZ" series for SZ and "EQC" for every other code. Ordinary
            ' trades keep an existing ID and draw from "EQT" only when it is empty.
            If v_sMergeEvtID = "" Then
                If v_EqtCalc.CorpCheck(r_DRTran.qTrnCode) = True Then
                    If r_DRTran.qTrnCode = "SZ" Then
                        .qEventTrxID = FendarenUtility.RiskkRunNo(g_CompanyID, "EQZ")
                    Else
                        .qEventTrxID = FendarenUtility.RiskkRunNo(g_CompanyID, "EQC")
                    End If
                Else
                    If .qEventTrxID.Length = 0 Then
                        .qEventTrxID = FendarenUtility.RiskkRunNo(g_CompanyID, "EQT")
                    End If
                End If
            Else
                .qEventTrxID = v_sMergeEvtID
            End If

            .qProductType = "EQT"
            ' This must follow the event ID step, since qEventTrxID can be part of the key. For
            ' example, with fund F1, stock 0005 and event E9, level 1 gives "F1*0005" and any
            ' other level gives "F1*E9".
            .qMasterID = IIf(v_iProcessEQTLevel = 1, r_DRTran.qFundCode + "*" + r_DRTran.qStockCode, r_DRTran.qFundCode + "*" + r_DRTran.qEventTrxID).ToString
            .SettleID = " "
            .SettleGroup = " "
            .MasterBuyID = " "
            .ContractNote = " "
            .ReversalFlag = ReversalStatus.Normal
            .qTranMethod = 0
            .TranYTM = 0
            .CrossTrade = CrossTrade.No
            .ContraTrade = 0
            .RevDate = g_dtDefaultDate

        End With

        ' AddTran receives the table, the row after all the fields above are set, True and the
        ' settlement currency.
        AddTran(r_DTTran, r_DRTran, True, v_sSettCur)

    End Sub

    Private Sub CheckEqtTrnMandatory(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)
        Try

            With r_DRTran

                ' Codes not listed here pass without any check.
                Select Case .qTrnCode 'validation 
                    ' These codes must carry zero proceeds and zero cost.
                    Case "SB", "SR", "SL", "SU"
                        If .SCNetProceed <> 0 Then Throw New Exception("Transaction : " + .qEventTrxID + " - Proceed must be 0")
                        If .CostSC <> 0 Then Throw New Exception("Transaction : " + .qEventTrxID + " - Cost must be 0")

                    ' SS and US need positive net proceeds, and SP and UP need negative ones. A
                    ' value of zero fails both rules.
                    Case "SS", "US"
                        If .SCNetProceed <= 0 Then Throw New Exception("Transaction : " + .qEventTrxID + " - Proceed Cannot be Lesser or Equal to 0 ")

                    Case "SP", "UP"
                        If .SCNetProceed >= 0 Then Throw New Exception("Transaction : " + .qEventTrxID + " - Proceed Cannot be Greater or Equal to 0 ")

                    ' SO and SM fail unless the stock code exists in the security table.
                    Case "SO", "SM"
                        If FendarenUtility.CheckRecExist("qStockCode", .qStockCode, "aaDORDAVIOSecuritySdf") = False Then
                            Throw New Exception("Mother Share not exist, Unable to Perform Conversion")
                        End If

                End Select
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
End Namespace
