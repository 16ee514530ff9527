Namespace RiskkSvc
Partial Public Class DsProEqtFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tablepaaDORDAVIOFundGrpSdfSelectByOmnibusFundCode = CType(MyBase.Tables("paaDORDAVIOFundGrpSdfSelectByOmnibusFundCode"),paaDORDAVIOFundGrpSdfSelectByOmnibusFundCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOFundGrpSdfSelectByOmnibusFundCode) Is Nothing) Then
                Me.tablepaaDORDAVIOFundGrpSdfSelectByOmnibusFundCode.InitVars
            End If
        End If
        Me.tablesp_CleanUpFOPosTrn = CType(MyBase.Tables("sp_CleanUpFOPosTrn"),sp_CleanUpFOPosTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_CleanUpFOPosTrn) Is Nothing) Then
                Me.tablesp_CleanUpFOPosTrn.InitVars
            End If
        End If
        Me.tablepFoEqtBatchTrnSelectLimitTypeAttribute = CType(MyBase.Tables("pFoEqtBatchTrnSelectLimitTypeAttribute"),pFoEqtBatchTrnSelectLimitTypeAttributeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepFoEqtBatchTrnSelectLimitTypeAttribute) Is Nothing) Then
                Me.tablepFoEqtBatchTrnSelectLimitTypeAttribute.InitVars
            End If
        End If
        Me.tablepv_FoEqtPositionTrnSelectForPrintConfirmation = CType(MyBase.Tables("pv_FoEqtPositionTrnSelectForPrintConfirmation"),pv_FoEqtPositionTrnSelectForPrintConfirmationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_FoEqtPositionTrnSelectForPrintConfirmation) Is Nothing) Then
                Me.tablepv_FoEqtPositionTrnSelectForPrintConfirmation.InitVars
            End If
        End If
        Me.tablepFoEqtBatchTrnSelectSumStock = CType(MyBase.Tables("pFoEqtBatchTrnSelectSumStock"),pFoEqtBatchTrnSelectSumStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepFoEqtBatchTrnSelectSumStock) Is Nothing) Then
                Me.tablepFoEqtBatchTrnSelectSumStock.InitVars
            End If
        End If
        Me.tableFoEqtBatchTrn = CType(MyBase.Tables("FoEqtBatchTrn"),FoEqtBatchTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtBatchTrn) Is Nothing) Then
                Me.tableFoEqtBatchTrn.InitVars
            End If
        End If
        Me.tableFoBndPositionTrn_Instruction = CType(MyBase.Tables("FoBndPositionTrn_Instruction"),FoBndPositionTrn_InstructionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoBndPositionTrn_Instruction) Is Nothing) Then
                Me.tableFoBndPositionTrn_Instruction.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectByFundView = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectByFundView"),pBoDORDAVIOPositionMstHstSelectByFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectByFundView) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectByFundView.InitVars
            End If
        End If
        Me.tablev_FoTrdLossBnd = CType(MyBase.Tables("v_FoTrdLossBnd"),v_FoTrdLossBndDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_FoTrdLossBnd) Is Nothing) Then
                Me.tablev_FoTrdLossBnd.InitVars
            End If
        End If
        Me.tableFoEqtPositionTrn_Instruction = CType(MyBase.Tables("FoEqtPositionTrn_Instruction"),FoEqtPositionTrn_InstructionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtPositionTrn_Instruction) Is Nothing) Then
                Me.tableFoEqtPositionTrn_Instruction.InitVars
            End If
        End If
        Me.tableFoEqtPositionMst_Broker = CType(MyBase.Tables("FoEqtPositionMst_Broker"),FoEqtPositionMst_BrokerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtPositionMst_Broker) Is Nothing) Then
                Me.tableFoEqtPositionMst_Broker.InitVars
            End If
        End If
        Me.tablesp_GetRadarStockOrderByFund_View = CType(MyBase.Tables("sp_GetRadarStockOrderByFund_View"),sp_GetRadarStockOrderByFund_ViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetRadarStockOrderByFund_View) Is Nothing) Then
                Me.tablesp_GetRadarStockOrderByFund_View.InitVars
            End If
        End If
        Me.tableFoEqtPriceAlertSdf = CType(MyBase.Tables("FoEqtPriceAlertSdf"),FoEqtPriceAlertSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtPriceAlertSdf) Is Nothing) Then
                Me.tableFoEqtPriceAlertSdf.InitVars
            End If
        End If
        Me.tablesp_GetPriceAlertView = CType(MyBase.Tables("sp_GetPriceAlertView"),sp_GetPriceAlertViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetPriceAlertView) Is Nothing) Then
                Me.tablesp_GetPriceAlertView.InitVars
            End If
        End If
        Me.tablepv_FoEqtPositionTrnSecuritySdfSelect = CType(MyBase.Tables("pv_FoEqtPositionTrnSecuritySdfSelect"),pv_FoEqtPositionTrnSecuritySdfSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_FoEqtPositionTrnSecuritySdfSelect) Is Nothing) Then
                Me.tablepv_FoEqtPositionTrnSecuritySdfSelect.InitVars
            End If
        End If
        Me.tablepv_FoEqtPositionTrnSecuritySdfSelectByBroker = CType(MyBase.Tables("pv_FoEqtPositionTrnSecuritySdfSelectByBroker"),pv_FoEqtPositionTrnSecuritySdfSelectByBrokerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_FoEqtPositionTrnSecuritySdfSelectByBroker) Is Nothing) Then
                Me.tablepv_FoEqtPositionTrnSecuritySdfSelectByBroker.InitVars
            End If
        End If
        Me.tableFoEqtPositionTrn_FundViewByFundGrp = CType(MyBase.Tables("FoEqtPositionTrn_FundViewByFundGrp"),FoEqtPositionTrn_FundViewByFundGrpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtPositionTrn_FundViewByFundGrp) Is Nothing) Then
                Me.tableFoEqtPositionTrn_FundViewByFundGrp.InitVars
            End If
        End If
        Me.tableBloombergOrderExport = CType(MyBase.Tables("BloombergOrderExport"),BloombergOrderExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBloombergOrderExport) Is Nothing) Then
                Me.tableBloombergOrderExport.InitVars
            End If
        End If
        Me.tableFoEqtPositionTrn = CType(MyBase.Tables("FoEqtPositionTrn"),FoEqtPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtPositionTrn) Is Nothing) Then
                Me.tableFoEqtPositionTrn.InitVars
            End If
        End If
        Me.tableFoEqtPositionTrnHst = CType(MyBase.Tables("FoEqtPositionTrnHst"),FoEqtPositionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtPositionTrnHst) Is Nothing) Then
                Me.tableFoEqtPositionTrnHst.InitVars
            End If
        End If
        Me.tableBoDORDAVIOPositionMstHstSelectByStockView = CType(MyBase.Tables("BoDORDAVIOPositionMstHstSelectByStockView"),BoDORDAVIOPositionMstHstSelectByStockViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOPositionMstHstSelectByStockView) Is Nothing) Then
                Me.tableBoDORDAVIOPositionMstHstSelectByStockView.InitVars
            End If
        End If
        Me.tablesp_FoEqtHoldingMst_Broker = CType(MyBase.Tables("sp_FoEqtHoldingMst_Broker"),sp_FoEqtHoldingMst_BrokerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_FoEqtHoldingMst_Broker) Is Nothing) Then
                Me.tablesp_FoEqtHoldingMst_Broker.InitVars
            End If
        End If
        Me.tableFoEqtPositionTrn_PRILEDOR = CType(MyBase.Tables("FoEqtPositionTrn_PRILEDOR"),FoEqtPositionTrn_PRILEDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtPositionTrn_PRILEDOR) Is Nothing) Then
                Me.tableFoEqtPositionTrn_PRILEDOR.InitVars
            End If
        End If
        Me.tableFoEqtFixTrnHst = CType(MyBase.Tables("FoEqtFixTrnHst"),FoEqtFixTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtFixTrnHst) Is Nothing) Then
                Me.tableFoEqtFixTrnHst.InitVars
            End If
        End If
        Me.tableFoEqtFixTrn = CType(MyBase.Tables("FoEqtFixTrn"),FoEqtFixTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoEqtFixTrn) Is Nothing) Then
                Me.tableFoEqtFixTrn.InitVars
            End If
        End If
        Me.tableGenerateOrders = CType(MyBase.Tables("GenerateOrders"),GenerateOrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenerateOrders) Is Nothing) Then
                Me.tableGenerateOrders.InitVars
            End If
        End If
        Me.tablePoolFundAllocationSummaryBackup = CType(MyBase.Tables("PoolFundAllocationSummaryBackup"),PoolFundAllocationSummaryBackupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePoolFundAllocationSummaryBackup) Is Nothing) Then
                Me.tablePoolFundAllocationSummaryBackup.InitVars
            End If
        End If
        Me.tableRTCOrderList = CType(MyBase.Tables("RTCOrderList"),RTCOrderListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRTCOrderList) Is Nothing) Then
                Me.tableRTCOrderList.InitVars
            End If
        End If
        Me.tableRebalancingMasterView = CType(MyBase.Tables("RebalancingMasterView"),RebalancingMasterViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRebalancingMasterView) Is Nothing) Then
                Me.tableRebalancingMasterView.InitVars
            End If
        End If
        Me.tableGenFundListWithCashAvailable = CType(MyBase.Tables("GenFundListWithCashAvailable"),GenFundListWithCashAvailableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenFundListWithCashAvailable) Is Nothing) Then
                Me.tableGenFundListWithCashAvailable.InitVars
            End If
        End If
        Me.tableGetRTCHoldingSummary = CType(MyBase.Tables("GetRTCHoldingSummary"),GetRTCHoldingSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRTCHoldingSummary) Is Nothing) Then
                Me.tableGetRTCHoldingSummary.InitVars
            End If
        End If
        Me.tablePoolOrderSummary = CType(MyBase.Tables("PoolOrderSummary"),PoolOrderSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePoolOrderSummary) Is Nothing) Then
                Me.tablePoolOrderSummary.InitVars
            End If
        End If
        Me.tablePoolRTCFundView = CType(MyBase.Tables("PoolRTCFundView"),PoolRTCFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePoolRTCFundView) Is Nothing) Then
                Me.tablePoolRTCFundView.InitVars
            End If
        End If
        Me.tablesp_PoolWithdrawalList = CType(MyBase.Tables("sp_PoolWithdrawalList"),sp_PoolWithdrawalListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_PoolWithdrawalList) Is Nothing) Then
                Me.tablesp_PoolWithdrawalList.InitVars
            End If
        End If
        Me.tablesp_GetPoolSellHoldingCheckTotal = CType(MyBase.Tables("sp_GetPoolSellHoldingCheckTotal"),sp_GetPoolSellHoldingCheckTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetPoolSellHoldingCheckTotal) Is Nothing) Then
                Me.tablesp_GetPoolSellHoldingCheckTotal.InitVars
            End If
        End If
        Me.tablesp_PoolSubPoolAllocation = CType(MyBase.Tables("sp_PoolSubPoolAllocation"),sp_PoolSubPoolAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_PoolSubPoolAllocation) Is Nothing) Then
                Me.tablesp_PoolSubPoolAllocation.InitVars
            End If
        End If
        Me.tablePoolFundCashAvailable_Listing = CType(MyBase.Tables("PoolFundCashAvailable_Listing"),PoolFundCashAvailable_ListingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePoolFundCashAvailable_Listing) Is Nothing) Then
                Me.tablePoolFundCashAvailable_Listing.InitVars
            End If
        End If
        Me.tablePoolFundCashAvailable_Listing_Sell = CType(MyBase.Tables("PoolFundCashAvailable_Listing_Sell"),PoolFundCashAvailable_Listing_SellDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePoolFundCashAvailable_Listing_Sell) Is Nothing) Then
                Me.tablePoolFundCashAvailable_Listing_Sell.InitVars
            End If
        End If
        Me.tablePoolFundAllocationSummary = CType(MyBase.Tables("PoolFundAllocationSummary"),PoolFundAllocationSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePoolFundAllocationSummary) Is Nothing) Then
                Me.tablePoolFundAllocationSummary.InitVars
            End If
        End If
        Me.tablesp_FoEqtHoldingMst_BrokerView = CType(MyBase.Tables("sp_FoEqtHoldingMst_BrokerView"),sp_FoEqtHoldingMst_BrokerViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_FoEqtHoldingMst_BrokerView) Is Nothing) Then
                Me.tablesp_FoEqtHoldingMst_BrokerView.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProEqtFo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProEqtFo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablepaaDORDAVIOFundGrpSdfSelectByOmnibusFundCode = New paaDORDAVIOFundGrpSdfSelectByOmnibusFundCodeDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOFundGrpSdfSelectByOmnibusFundCode)
        Me.tablesp_CleanUpFOPosTrn = New sp_CleanUpFOPosTrnDataTable()
        MyBase.Tables.Add(Me.tablesp_CleanUpFOPosTrn)
        Me.tablepFoEqtBatchTrnSelectLimitTypeAttribute = New pFoEqtBatchTrnSelectLimitTypeAttributeDataTable()
        MyBase.Tables.Add(Me.tablepFoEqtBatchTrnSelectLimitTypeAttribute)
        Me.tablepv_FoEqtPositionTrnSelectForPrintConfirmation = New pv_FoEqtPositionTrnSelectForPrintConfirmationDataTable()
        MyBase.Tables.Add(Me.tablepv_FoEqtPositionTrnSelectForPrintConfirmation)
        Me.tablepFoEqtBatchTrnSelectSumStock = New pFoEqtBatchTrnSelectSumStockDataTable()
        MyBase.Tables.Add(Me.tablepFoEqtBatchTrnSelectSumStock)
        Me.tableFoEqtBatchTrn = New FoEqtBatchTrnDataTable()
        MyBase.Tables.Add(Me.tableFoEqtBatchTrn)
        Me.tableFoBndPositionTrn_Instruction = New FoBndPositionTrn_InstructionDataTable()
        MyBase.Tables.Add(Me.tableFoBndPositionTrn_Instruction)
        Me.tablepBoDORDAVIOPositionMstHstSelectByFundView = New pBoDORDAVIOPositionMstHstSelectByFundViewDataTable()
        MyBase.Tables.Add(Me.tablepBoDORDAVIOPositionMstHstSelectByFundView)
        Me.tablev_FoTrdLossBnd = New v_FoTrdLossBndDataTable()
        MyBase.Tables.Add(Me.tablev_FoTrdLossBnd)
        Me.tableFoEqtPositionTrn_Instruction = New FoEqtPositionTrn_InstructionDataTable()
        MyBase.Tables.Add(Me.tableFoEqtPositionTrn_Instruction)
        Me.tableFoEqtPositionMst_Broker = New FoEqtPositionMst_BrokerDataTable()
        MyBase.Tables.Add(Me.tableFoEqtPositionMst_Broker)
        Me.tablesp_GetRadarStockOrderByFund_View = New sp_GetRadarStockOrderByFund_ViewDataTable()
        MyBase.Tables.Add(Me.tablesp_GetRadarStockOrderByFund_View)
        Me.tableFoEqtPriceAlertSdf = New FoEqtPriceAlertSdfDataTable()
        MyBase.Tables.Add(Me.tableFoEqtPriceAlertSdf)
        Me.tablesp_GetPriceAlertView = New sp_GetPriceAlertViewDataTable()
        MyBase.Tables.Add(Me.tablesp_GetPriceAlertView)
        Me.tablepv_FoEqtPositionTrnSecuritySdfSelect = New pv_FoEqtPositionTrnSecuritySdfSelectDataTable()
        MyBase.Tables.Add(Me.tablepv_FoEqtPositionTrnSecuritySdfSelect)
        Me.tablepv_FoEqtPositionTrnSecuritySdfSelectByBroker = New pv_FoEqtPositionTrnSecuritySdfSelectByBrokerDataTable()
        MyBase.Tables.Add(Me.tablepv_FoEqtPositionTrnSecuritySdfSelectByBroker)
        Me.tableFoEqtPositionTrn_FundViewByFundGrp = New FoEqtPositionTrn_FundViewByFundGrpDataTable()
        MyBase.Tables.Add(Me.tableFoEqtPositionTrn_FundViewByFundGrp)
        Me.tableBloombergOrderExport = New BloombergOrderExportDataTable()
        MyBase.Tables.Add(Me.tableBloombergOrderExport)
        Me.tableFoEqtPositionTrn = New FoEqtPositionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoEqtPositionTrn)
        Me.tableFoEqtPositionTrnHst = New FoEqtPositionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoEqtPositionTrnHst)
        Me.tableBoDORDAVIOPositionMstHstSelectByStockView = New BoDORDAVIOPositionMstHstSelectByStockViewDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOPositionMstHstSelectByStockView)
        Me.tablesp_FoEqtHoldingMst_Broker = New sp_FoEqtHoldingMst_BrokerDataTable()
        MyBase.Tables.Add(Me.tablesp_FoEqtHoldingMst_Broker)
        Me.tableFoEqtPositionTrn_PRILEDOR = New FoEqtPositionTrn_PRILEDORDataTable()
        MyBase.Tables.Add(Me.tableFoEqtPositionTrn_PRILEDOR)
        Me.tableFoEqtFixTrnHst = New FoEqtFixTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoEqtFixTrnHst)
        Me.tableFoEqtFixTrn = New FoEqtFixTrnDataTable()
        MyBase.Tables.Add(Me.tableFoEqtFixTrn)
        Me.tableGenerateOrders = New GenerateOrdersDataTable()
        MyBase.Tables.Add(Me.tableGenerateOrders)
        Me.tablePoolFundAllocationSummaryBackup = New PoolFundAllocationSummaryBackupDataTable()
        MyBase.Tables.Add(Me.tablePoolFundAllocationSummaryBackup)
        Me.tableRTCOrderList = New RTCOrderListDataTable()
        MyBase.Tables.Add(Me.tableRTCOrderList)
        Me.tableRebalancingMasterView = New RebalancingMasterViewDataTable()
        MyBase.Tables.Add(Me.tableRebalancingMasterView)
        Me.tableGenFundListWithCashAvailable = New GenFundListWithCashAvailableDataTable()
        MyBase.Tables.Add(Me.tableGenFundListWithCashAvailable)
        Me.tableGetRTCHoldingSummary = New GetRTCHoldingSummaryDataTable()
        MyBase.Tables.Add(Me.tableGetRTCHoldingSummary)
        Me.tablePoolOrderSummary = New PoolOrderSummaryDataTable()
        MyBase.Tables.Add(Me.tablePoolOrderSummary)
        Me.tablePoolRTCFundView = New PoolRTCFundViewDataTable()
        MyBase.Tables.Add(Me.tablePoolRTCFundView)
        Me.tablesp_PoolWithdrawalList = New sp_PoolWithdrawalListDataTable()
        MyBase.Tables.Add(Me.tablesp_PoolWithdrawalList)
        Me.tablesp_GetPoolSellHoldingCheckTotal = New sp_GetPoolSellHoldingCheckTotalDataTable()
        MyBase.Tables.Add(Me.tablesp_GetPoolSellHoldingCheckTotal)
        Me.tablesp_PoolSubPoolAllocation = New sp_PoolSubPoolAllocationDataTable()
        MyBase.Tables.Add(Me.tablesp_PoolSubPoolAllocation)
        Me.tablePoolFundCashAvailable_Listing = New PoolFundCashAvailable_ListingDataTable()
        MyBase.Tables.Add(Me.tablePoolFundCashAvailable_Listing)
        Me.tablePoolFundCashAvailable_Listing_Sell = New PoolFundCashAvailable_Listing_SellDataTable()
        MyBase.Tables.Add(Me.tablePoolFundCashAvailable_Listing_Sell)
        Me.tablePoolFundAllocationSummary = New PoolFundAllocationSummaryDataTable()
        MyBase.Tables.Add(Me.tablePoolFundAllocationSummary)
        Me.tablesp_FoEqtHoldingMst_BrokerView = New sp_FoEqtHoldingMst_BrokerViewDataTable()
        MyBase.Tables.Add(Me.tablesp_FoEqtHoldingMst_BrokerView)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOFundGrpSdfSelectByOmnibusFundCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_CleanUpFOPosTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepFoEqtBatchTrnSelectLimitTypeAttribute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepv_FoEqtPositionTrnSelectForPrintConfirmation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepFoEqtBatchTrnSelectSumStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtBatchTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoBndPositionTrn_Instruction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepBoDORDAVIOPositionMstHstSelectByFundView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializev_FoTrdLossBnd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtPositionTrn_Instruction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtPositionMst_Broker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetRadarStockOrderByFund_View() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtPriceAlertSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetPriceAlertView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepv_FoEqtPositionTrnSecuritySdfSelect() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepv_FoEqtPositionTrnSecuritySdfSelectByBroker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtPositionTrn_FundViewByFundGrp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBloombergOrderExport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtPositionTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtPositionTrnHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOPositionMstHstSelectByStockView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_FoEqtHoldingMst_Broker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtPositionTrn_PRILEDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtFixTrnHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoEqtFixTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGenerateOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePoolFundAllocationSummaryBackup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRTCOrderList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRebalancingMasterView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGenFundListWithCashAvailable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGetRTCHoldingSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePoolOrderSummary() As Boolean
        Return false
    End Function
    
End Class
End Namespace
