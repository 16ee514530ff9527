' Fills a transaction row with fixed defaults for a cash or foreign-exchange entry, then passes
' the table and row to the inherited AddTran. The two subs differ only in product type and in that
' the FRX path also zeroes brokerage and clearing fees. Callers fill the trade fields first, since
' these defaults overwrite the listed columns.
Imports ValmeLor.RiskkConstant
Namespace RiskkSvc
Public Class ClassCapitalTransaction
    Inherits ClassTransaction

    ''' <summary>
    ''' The caller's row is changed in place, so anything it held in these columns is replaced
    ''' before AddTran runs.
    ''' </summary>
    Public Sub UpdateCapitalTransaction(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)

        With r_DRTran
            .qProductType = "CSH"
            .SettleID = " "
            .MasterBuyID = " "
            .qTranMethod = 1
            .qCDSAcc = "N/A"
            .RevDate = "1-1-3000"
            .fTranRefPrice = 0
            .MarriedDeal = "NO"
            .StampDuty = 0
            .CustodianFeeCC = 0
            .CustodianFeeFC = 0
            .SettFlag = SettlementStatus.Unsettle
            .ReversalFlag = ReversalStatus.Normal
            .qEvtDeclareID = " "
            .CrossTrade = CrossTrade.No
            .ParcelID = " "
        End With

        Call AddTran(r_DTTran, r_DRTran, True, "", "")

    End Sub

    ''' <summary>
    ''' Brokerage and clearing fees are zeroed here but left untouched on the cash path.
    ''' </summary>
    Public Sub UpdateFRXTransaction(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)

        With r_DRTran
            .qProductType = "FRX"
            .SettleID = " "
            .MasterBuyID = " "
            .qTranMethod = 1
            .qCDSAcc = "N/A"
            .RevDate = "1-1-3000"
            .fTranRefPrice = 0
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
            .ParcelID = " "
        End With

        Call AddTran(r_DTTran, r_DRTran, True, "", "")

    End Sub

End Class
End Namespace
