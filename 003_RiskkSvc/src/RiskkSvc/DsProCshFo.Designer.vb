Namespace RiskkSvc
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("sp_GenCashProjection")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenCashProjectionDataTable(ds.Tables("sp_GenCashProjection")))
            End If
            If (Not (ds.Tables("sp_GenCashProjectionSummary")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenCashProjectionSummaryDataTable(ds.Tables("sp_GenCashProjectionSummary")))
            End If
            If (Not (ds.Tables("sp_RptRCCashFlowDetails")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RptRCCashFlowDetailsDataTable(ds.Tables("sp_RptRCCashFlowDetails")))
            End If
            If (Not (ds.Tables("sp_GetMaxPrintPageFlag")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetMaxPrintPageFlagDataTable(ds.Tables("sp_GetMaxPrintPageFlag")))
            End If
            If (Not (ds.Tables("sp_RptCshHolding")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RptCshHoldingDataTable(ds.Tables("sp_RptCshHolding")))
            End If
            If (Not (ds.Tables("FoCshProposeTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoCshProposeTrnDataTable(ds.Tables("FoCshProposeTrn")))
            End If
            If (Not (ds.Tables("_FoCshBankDetail")) Is Nothing) Then
                MyBase.Tables.Add(New _FoCshBankDetailDataTable(ds.Tables("_FoCshBankDetail")))
            End If
            If (Not (ds.Tables("sp_GenCashProjectionSummaryTodaySettFlag")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenCashProjectionSummaryTodaySettFlagDataTable(ds.Tables("sp_GenCashProjectionSummaryTodaySettFlag")))
            End If
            If (Not (ds.Tables("sp_GenRCSODCashAvailable")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenRCSODCashAvailableDataTable(ds.Tables("sp_GenRCSODCashAvailable")))
            End If
            If (Not (ds.Tables("sp_GenRCBankDetail")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenRCBankDetailDataTable(ds.Tables("sp_GenRCBankDetail")))
            End If
            If (Not (ds.Tables("sp_GetTBBankAmountForAutoCapBetweenFund")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetTBBankAmountForAutoCapBetweenFundDataTable(ds.Tables("sp_GetTBBankAmountForAutoCapBetweenFund")))
            End If
            If (Not (ds.Tables("FoCshFundView")) Is Nothing) Then
                MyBase.Tables.Add(New FoCshFundViewDataTable(ds.Tables("FoCshFundView")))
            End If
            If (Not (ds.Tables("GetCshMstFundView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCshMstFundViewDataTable(ds.Tables("GetCshMstFundView")))
            End If
            If (Not (ds.Tables("FoCshPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoCshPositionTrnDataTable(ds.Tables("FoCshPositionTrn")))
            End If
            If (Not (ds.Tables("FoCshPositionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoCshPositionTrnHstDataTable(ds.Tables("FoCshPositionTrnHst")))
            End If
            If (Not (ds.Tables("_FoCshBankDetail_BloombergAIM_CNCR")) Is Nothing) Then
                MyBase.Tables.Add(New _FoCshBankDetail_BloombergAIM_CNCRDataTable(ds.Tables("_FoCshBankDetail_BloombergAIM_CNCR")))
            End If
            If (Not (ds.Tables("sp_GetGLBankBalance")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetGLBankBalanceDataTable(ds.Tables("sp_GetGLBankBalance")))
            End If
            If (Not (ds.Tables("sp_GenCashProjectionSummarywithGLBankBalance")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenCashProjectionSummarywithGLBankBalanceDataTable(ds.Tables("sp_GenCashProjectionSummarywithGLBankBalance")))
            End If
            If (Not (ds.Tables("rptCshPlacementSlipToTrustee")) Is Nothing) Then
                MyBase.Tables.Add(New rptCshPlacementSlipToTrusteeDataTable(ds.Tables("rptCshPlacementSlipToTrustee")))
            End If
            If (Not (ds.Tables("CashPoolFund")) Is Nothing) Then
                MyBase.Tables.Add(New CashPoolFundDataTable(ds.Tables("CashPoolFund")))
            End If
            If (Not (ds.Tables("TmpCYDATRAWithdrawalProcess")) Is Nothing) Then
                MyBase.Tables.Add(New TmpCYDATRAWithdrawalProcessDataTable(ds.Tables("TmpCYDATRAWithdrawalProcess")))
            End If
            If (Not (ds.Tables("sp_GenCashPoolFundComponent")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenCashPoolFundComponentDataTable(ds.Tables("sp_GenCashPoolFundComponent")))
            End If
            If (Not (ds.Tables("FoCshBufferSettingSdf")) Is Nothing) Then
                MyBase.Tables.Add(New FoCshBufferSettingSdfDataTable(ds.Tables("FoCshBufferSettingSdf")))
            End If
            If (Not (ds.Tables("sp_GenCashProjectionSummaryTotalSumSameDate")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenCashProjectionSummaryTotalSumSameDateDataTable(ds.Tables("sp_GenCashProjectionSummaryTotalSumSameDate")))
            End If
            If (Not (ds.Tables("BreachDT")) Is Nothing) Then
                MyBase.Tables.Add(New BreachDTDataTable(ds.Tables("BreachDT")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablesp_GenCashProjection = CType(MyBase.Tables("sp_GenCashProjection"),sp_GenCashProjectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjection) Is Nothing) Then
                Me.tablesp_GenCashProjection.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummary = CType(MyBase.Tables("sp_GenCashProjectionSummary"),sp_GenCashProjectionSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjectionSummary) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummary.InitVars
            End If
        End If
        Me.tablesp_RptRCCashFlowDetails = CType(MyBase.Tables("sp_RptRCCashFlowDetails"),sp_RptRCCashFlowDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RptRCCashFlowDetails) Is Nothing) Then
                Me.tablesp_RptRCCashFlowDetails.InitVars
            End If
        End If
        Me.tablesp_GetMaxPrintPageFlag = CType(MyBase.Tables("sp_GetMaxPrintPageFlag"),sp_GetMaxPrintPageFlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetMaxPrintPageFlag) Is Nothing) Then
                Me.tablesp_GetMaxPrintPageFlag.InitVars
            End If
        End If
        Me.tablesp_RptCshHolding = CType(MyBase.Tables("sp_RptCshHolding"),sp_RptCshHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RptCshHolding) Is Nothing) Then
                Me.tablesp_RptCshHolding.InitVars
            End If
        End If
        Me.tableFoCshProposeTrn = CType(MyBase.Tables("FoCshProposeTrn"),FoCshProposeTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshProposeTrn) Is Nothing) Then
                Me.tableFoCshProposeTrn.InitVars
            End If
        End If
        Me.table_FoCshBankDetail = CType(MyBase.Tables("_FoCshBankDetail"),_FoCshBankDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.table_FoCshBankDetail) Is Nothing) Then
                Me.table_FoCshBankDetail.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummaryTodaySettFlag = CType(MyBase.Tables("sp_GenCashProjectionSummaryTodaySettFlag"),sp_GenCashProjectionSummaryTodaySettFlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjectionSummaryTodaySettFlag) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummaryTodaySettFlag.InitVars
            End If
        End If
        Me.tablesp_GenRCSODCashAvailable = CType(MyBase.Tables("sp_GenRCSODCashAvailable"),sp_GenRCSODCashAvailableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenRCSODCashAvailable) Is Nothing) Then
                Me.tablesp_GenRCSODCashAvailable.InitVars
            End If
        End If
        Me.tablesp_GenRCBankDetail = CType(MyBase.Tables("sp_GenRCBankDetail"),sp_GenRCBankDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenRCBankDetail) Is Nothing) Then
                Me.tablesp_GenRCBankDetail.InitVars
            End If
        End If
        Me.tablesp_GetTBBankAmountForAutoCapBetweenFund = CType(MyBase.Tables("sp_GetTBBankAmountForAutoCapBetweenFund"),sp_GetTBBankAmountForAutoCapBetweenFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetTBBankAmountForAutoCapBetweenFund) Is Nothing) Then
                Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.InitVars
            End If
        End If
        Me.tableFoCshFundView = CType(MyBase.Tables("FoCshFundView"),FoCshFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshFundView) Is Nothing) Then
                Me.tableFoCshFundView.InitVars
            End If
        End If
        Me.tableGetCshMstFundView = CType(MyBase.Tables("GetCshMstFundView"),GetCshMstFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCshMstFundView) Is Nothing) Then
                Me.tableGetCshMstFundView.InitVars
            End If
        End If
        Me.tableFoCshPositionTrn = CType(MyBase.Tables("FoCshPositionTrn"),FoCshPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshPositionTrn) Is Nothing) Then
                Me.tableFoCshPositionTrn.InitVars
            End If
        End If
        Me.tableFoCshPositionTrnHst = CType(MyBase.Tables("FoCshPositionTrnHst"),FoCshPositionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshPositionTrnHst) Is Nothing) Then
                Me.tableFoCshPositionTrnHst.InitVars
            End If
        End If
        Me.table_FoCshBankDetail_BloombergAIM_CNCR = CType(MyBase.Tables("_FoCshBankDetail_BloombergAIM_CNCR"),_FoCshBankDetail_BloombergAIM_CNCRDataTable)
        If (initTable = true) Then
            If (Not (Me.table_FoCshBankDetail_BloombergAIM_CNCR) Is Nothing) Then
                Me.table_FoCshBankDetail_BloombergAIM_CNCR.InitVars
            End If
        End If
        Me.tablesp_GetGLBankBalance = CType(MyBase.Tables("sp_GetGLBankBalance"),sp_GetGLBankBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetGLBankBalance) Is Nothing) Then
                Me.tablesp_GetGLBankBalance.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummarywithGLBankBalance = CType(MyBase.Tables("sp_GenCashProjectionSummarywithGLBankBalance"),sp_GenCashProjectionSummarywithGLBankBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjectionSummarywithGLBankBalance) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummarywithGLBankBalance.InitVars
            End If
        End If
        Me.tablerptCshPlacementSlipToTrustee = CType(MyBase.Tables("rptCshPlacementSlipToTrustee"),rptCshPlacementSlipToTrusteeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCshPlacementSlipToTrustee) Is Nothing) Then
                Me.tablerptCshPlacementSlipToTrustee.InitVars
            End If
        End If
        Me.tableCashPoolFund = CType(MyBase.Tables("CashPoolFund"),CashPoolFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCashPoolFund) Is Nothing) Then
                Me.tableCashPoolFund.InitVars
            End If
        End If
        Me.tableTmpCYDATRAWithdrawalProcess = CType(MyBase.Tables("TmpCYDATRAWithdrawalProcess"),TmpCYDATRAWithdrawalProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpCYDATRAWithdrawalProcess) Is Nothing) Then
                Me.tableTmpCYDATRAWithdrawalProcess.InitVars
            End If
        End If
        Me.tablesp_GenCashPoolFundComponent = CType(MyBase.Tables("sp_GenCashPoolFundComponent"),sp_GenCashPoolFundComponentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashPoolFundComponent) Is Nothing) Then
                Me.tablesp_GenCashPoolFundComponent.InitVars
            End If
        End If
        Me.tableFoCshBufferSettingSdf = CType(MyBase.Tables("FoCshBufferSettingSdf"),FoCshBufferSettingSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCshBufferSettingSdf) Is Nothing) Then
                Me.tableFoCshBufferSettingSdf.InitVars
            End If
        End If
        Me.tablesp_GenCashProjectionSummaryTotalSumSameDate = CType(MyBase.Tables("sp_GenCashProjectionSummaryTotalSumSameDate"),sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenCashProjectionSummaryTotalSumSameDate) Is Nothing) Then
                Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.InitVars
            End If
        End If
        Me.tableBreachDT = CType(MyBase.Tables("BreachDT"),BreachDTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBreachDT) Is Nothing) Then
                Me.tableBreachDT.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProCshFo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProCshFo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesp_GenCashProjection = New sp_GenCashProjectionDataTable
        MyBase.Tables.Add(Me.tablesp_GenCashProjection)
        Me.tablesp_GenCashProjectionSummary = New sp_GenCashProjectionSummaryDataTable
        MyBase.Tables.Add(Me.tablesp_GenCashProjectionSummary)
        Me.tablesp_RptRCCashFlowDetails = New sp_RptRCCashFlowDetailsDataTable
        MyBase.Tables.Add(Me.tablesp_RptRCCashFlowDetails)
        Me.tablesp_GetMaxPrintPageFlag = New sp_GetMaxPrintPageFlagDataTable
        MyBase.Tables.Add(Me.tablesp_GetMaxPrintPageFlag)
        Me.tablesp_RptCshHolding = New sp_RptCshHoldingDataTable
        MyBase.Tables.Add(Me.tablesp_RptCshHolding)
        Me.tableFoCshProposeTrn = New FoCshProposeTrnDataTable
        MyBase.Tables.Add(Me.tableFoCshProposeTrn)
        Me.table_FoCshBankDetail = New _FoCshBankDetailDataTable
        MyBase.Tables.Add(Me.table_FoCshBankDetail)
        Me.tablesp_GenCashProjectionSummaryTodaySettFlag = New sp_GenCashProjectionSummaryTodaySettFlagDataTable
        MyBase.Tables.Add(Me.tablesp_GenCashProjectionSummaryTodaySettFlag)
        Me.tablesp_GenRCSODCashAvailable = New sp_GenRCSODCashAvailableDataTable
        MyBase.Tables.Add(Me.tablesp_GenRCSODCashAvailable)
        Me.tablesp_GenRCBankDetail = New sp_GenRCBankDetailDataTable
        MyBase.Tables.Add(Me.tablesp_GenRCBankDetail)
        Me.tablesp_GetTBBankAmountForAutoCapBetweenFund = New sp_GetTBBankAmountForAutoCapBetweenFundDataTable
        MyBase.Tables.Add(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund)
        Me.tableFoCshFundView = New FoCshFundViewDataTable
        MyBase.Tables.Add(Me.tableFoCshFundView)
        Me.tableGetCshMstFundView = New GetCshMstFundViewDataTable
        MyBase.Tables.Add(Me.tableGetCshMstFundView)
        Me.tableFoCshPositionTrn = New FoCshPositionTrnDataTable
        MyBase.Tables.Add(Me.tableFoCshPositionTrn)
        Me.tableFoCshPositionTrnHst = New FoCshPositionTrnHstDataTable
        MyBase.Tables.Add(Me.tableFoCshPositionTrnHst)
        Me.table_FoCshBankDetail_BloombergAIM_CNCR = New _FoCshBankDetail_BloombergAIM_CNCRDataTable
        MyBase.Tables.Add(Me.table_FoCshBankDetail_BloombergAIM_CNCR)
        Me.tablesp_GetGLBankBalance = New sp_GetGLBankBalanceDataTable
        MyBase.Tables.Add(Me.tablesp_GetGLBankBalance)
        Me.tablesp_GenCashProjectionSummarywithGLBankBalance = New sp_GenCashProjectionSummarywithGLBankBalanceDataTable
        MyBase.Tables.Add(Me.tablesp_GenCashProjectionSummarywithGLBankBalance)
        Me.tablerptCshPlacementSlipToTrustee = New rptCshPlacementSlipToTrusteeDataTable
        MyBase.Tables.Add(Me.tablerptCshPlacementSlipToTrustee)
        Me.tableCashPoolFund = New CashPoolFundDataTable
        MyBase.Tables.Add(Me.tableCashPoolFund)
        Me.tableTmpCYDATRAWithdrawalProcess = New TmpCYDATRAWithdrawalProcessDataTable
        MyBase.Tables.Add(Me.tableTmpCYDATRAWithdrawalProcess)
        Me.tablesp_GenCashPoolFundComponent = New sp_GenCashPoolFundComponentDataTable
        MyBase.Tables.Add(Me.tablesp_GenCashPoolFundComponent)
        Me.tableFoCshBufferSettingSdf = New FoCshBufferSettingSdfDataTable
        MyBase.Tables.Add(Me.tableFoCshBufferSettingSdf)
        Me.tablesp_GenCashProjectionSummaryTotalSumSameDate = New sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        MyBase.Tables.Add(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate)
        Me.tableBreachDT = New BreachDTDataTable
        MyBase.Tables.Add(Me.tableBreachDT)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjection() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummary() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RptRCCashFlowDetails() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetMaxPrintPageFlag() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RptCshHolding() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshProposeTrn() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_FoCshBankDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummaryTodaySettFlag() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenRCSODCashAvailable() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenRCBankDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetTBBankAmountForAutoCapBetweenFund() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshFundView() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGetCshMstFundView() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshPositionTrn() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshPositionTrnHst() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_FoCshBankDetail_BloombergAIM_CNCR() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetGLBankBalance() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummarywithGLBankBalance() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerptCshPlacementSlipToTrustee() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCashPoolFund() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTmpCYDATRAWithdrawalProcess() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashPoolFundComponent() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoCshBufferSettingSdf() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenCashProjectionSummaryTotalSumSameDate() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBreachDT() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsProCshFo = New DsProCshFo
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
End Namespace
