' Fills a transaction row with fixed cash-product values and zero fees, then hands it and its
' table to the inherited AddTran.
Namespace RiskkSvc
Public Class ClassCshTransaction
    Inherits ClassTransaction

    ''' <summary>
    ''' The caller's row is changed in place.
    ''' </summary>
    Public Sub UpdateCshTransaction(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)
        With r_DRTran
            .qProductType = "CSH"
            .SettleID = " "
            .qVoucherID = " "
            .MasterBuyID = " "
            .qTranMethod = 1
            .qCDSAcc = "N/A"
            ' RevDate is set from a date string rather than a date value.
            .RevDate = "1-1-3000"
            .TranPrice = 1
            .fTranRefPrice = 1
            .ContractNote = " "
            .CummFV = 0
            .CummCost = 0
            .MarriedDeal = "NO"
            .BrokerageFee = 0
            .ClearingFee = 0
            .StampDuty = 0
            .CustodianFeeCC = 0
            .CustodianFeeFC = 0
            .SettFlag = SettlementStatus.Unsettle
            .ReversalFlag = ReversalStatus.Normal
            .qEvtDeclareID = " "
            .CrossTrade = CrossTrade.No
        End With
        ' AddTran is called only after every field above is set.
        AddTran(r_DTTran, r_DRTran, True, "", "")
    End Sub

End Class
End Namespace
