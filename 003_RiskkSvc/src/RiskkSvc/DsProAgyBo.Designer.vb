Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsProAgyBo = CType(MyBase.Clone,DsProAgyBo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("_AgentTrailerCommSdf")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentTrailerCommSdfDataTable(ds.Tables("_AgentTrailerCommSdf")))
            End If
            If (Not (ds.Tables("_AgentMasterHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentMasterHstDataTable(ds.Tables("_AgentMasterHst")))
            End If
            If (Not (ds.Tables("sp_CreateAgentPair")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CreateAgentPairDataTable(ds.Tables("sp_CreateAgentPair")))
            End If
            If (Not (ds.Tables("_AgencyClosingDateHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgencyClosingDateHstDataTable(ds.Tables("_AgencyClosingDateHst")))
            End If
            If (Not (ds.Tables("_AgencyProcessSequenceSdf")) Is Nothing) Then
                MyBase.Tables.Add(New _AgencyProcessSequenceSdfDataTable(ds.Tables("_AgencyProcessSequenceSdf")))
            End If
            If (Not (ds.Tables("_AgentAccountHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentAccountHstDataTable(ds.Tables("_AgentAccountHst")))
            End If
            If (Not (ds.Tables("_AgentOverrideHistory")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentOverrideHistoryDataTable(ds.Tables("_AgentOverrideHistory")))
            End If
            If (Not (ds.Tables("_AgentTrailerHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentTrailerHstDataTable(ds.Tables("_AgentTrailerHst")))
            End If
            If (Not (ds.Tables("sp_GenAgentAccountHist")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenAgentAccountHistDataTable(ds.Tables("sp_GenAgentAccountHist")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentOverridingHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentOverridingHstDataTable(ds.Tables("sp_GenerateAgentOverridingHst")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentTrailerHist")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentTrailerHistDataTable(ds.Tables("sp_GenerateAgentTrailerHist")))
            End If
            If (Not (ds.Tables("sp_RollAgentComm")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RollAgentCommDataTable(ds.Tables("sp_RollAgentComm")))
            End If
            If (Not (ds.Tables("spGetAgentAccountCommSum")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAgentAccountCommSumDataTable(ds.Tables("spGetAgentAccountCommSum")))
            End If
            If (Not (ds.Tables("spGetAgentAccountCommDetails")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAgentAccountCommDetailsDataTable(ds.Tables("spGetAgentAccountCommDetails")))
            End If
            If (Not (ds.Tables("v_AgentAccountHst")) Is Nothing) Then
                MyBase.Tables.Add(New v_AgentAccountHstDataTable(ds.Tables("v_AgentAccountHst")))
            End If
            If (Not (ds.Tables("spGetAgentListing")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAgentListingDataTable(ds.Tables("spGetAgentListing")))
            End If
            If (Not (ds.Tables("v_AgentOverrideHistory")) Is Nothing) Then
                MyBase.Tables.Add(New v_AgentOverrideHistoryDataTable(ds.Tables("v_AgentOverrideHistory")))
            End If
            If (Not (ds.Tables("v_AgentTrailerHst")) Is Nothing) Then
                MyBase.Tables.Add(New v_AgentTrailerHstDataTable(ds.Tables("v_AgentTrailerHst")))
            End If
            If (Not (ds.Tables("spCalcAgentBaseComm")) Is Nothing) Then
                MyBase.Tables.Add(New spCalcAgentBaseCommDataTable(ds.Tables("spCalcAgentBaseComm")))
            End If
            If (Not (ds.Tables("_AgentComCategorySdf")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentComCategorySdfDataTable(ds.Tables("_AgentComCategorySdf")))
            End If
            If (Not (ds.Tables("_AgentSdf")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentSdfDataTable(ds.Tables("_AgentSdf")))
            End If
            If (Not (ds.Tables("_AgentPaymentTrn")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentPaymentTrnDataTable(ds.Tables("_AgentPaymentTrn")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPaymentSettlementTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPaymentSettlementTrnDataTable(ds.Tables("BoDORDAVIOPaymentSettlementTrn")))
            End If
            If (Not (ds.Tables("_AgentChargeCodeSdf")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentChargeCodeSdfDataTable(ds.Tables("_AgentChargeCodeSdf")))
            End If
            If (Not (ds.Tables("_AgentCommChartSdf")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentCommChartSdfDataTable(ds.Tables("_AgentCommChartSdf")))
            End If
            If (Not (ds.Tables("spCalcCapitalInjSalesCharge")) Is Nothing) Then
                MyBase.Tables.Add(New spCalcCapitalInjSalesChargeDataTable(ds.Tables("spCalcCapitalInjSalesCharge")))
            End If
            If (Not (ds.Tables("_AgentCampaignSdf")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentCampaignSdfDataTable(ds.Tables("_AgentCampaignSdf")))
            End If
            If (Not (ds.Tables("AgentTransbyCloseDate")) Is Nothing) Then
                MyBase.Tables.Add(New AgentTransbyCloseDateDataTable(ds.Tables("AgentTransbyCloseDate")))
            End If
            If (Not (ds.Tables("pvAgencyClosingDateHstSortDesc")) Is Nothing) Then
                MyBase.Tables.Add(New pvAgencyClosingDateHstSortDescDataTable(ds.Tables("pvAgencyClosingDateHstSortDesc")))
            End If
            If (Not (ds.Tables("spReCalcAgentBaseCommTrn")) Is Nothing) Then
                MyBase.Tables.Add(New spReCalcAgentBaseCommTrnDataTable(ds.Tables("spReCalcAgentBaseCommTrn")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table_AgentTrailerCommSdf = CType(MyBase.Tables("_AgentTrailerCommSdf"),_AgentTrailerCommSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentTrailerCommSdf) Is Nothing) Then
                Me.table_AgentTrailerCommSdf.InitVars
            End If
        End If
        Me.table_AgentMasterHst = CType(MyBase.Tables("_AgentMasterHst"),_AgentMasterHstDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentMasterHst) Is Nothing) Then
                Me.table_AgentMasterHst.InitVars
            End If
        End If
        Me.tablesp_CreateAgentPair = CType(MyBase.Tables("sp_CreateAgentPair"),sp_CreateAgentPairDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_CreateAgentPair) Is Nothing) Then
                Me.tablesp_CreateAgentPair.InitVars
            End If
        End If
        Me.table_AgencyClosingDateHst = CType(MyBase.Tables("_AgencyClosingDateHst"),_AgencyClosingDateHstDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgencyClosingDateHst) Is Nothing) Then
                Me.table_AgencyClosingDateHst.InitVars
            End If
        End If
        Me.table_AgencyProcessSequenceSdf = CType(MyBase.Tables("_AgencyProcessSequenceSdf"),_AgencyProcessSequenceSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgencyProcessSequenceSdf) Is Nothing) Then
                Me.table_AgencyProcessSequenceSdf.InitVars
            End If
        End If
        Me.table_AgentAccountHst = CType(MyBase.Tables("_AgentAccountHst"),_AgentAccountHstDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentAccountHst) Is Nothing) Then
                Me.table_AgentAccountHst.InitVars
            End If
        End If
        Me.table_AgentOverrideHistory = CType(MyBase.Tables("_AgentOverrideHistory"),_AgentOverrideHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentOverrideHistory) Is Nothing) Then
                Me.table_AgentOverrideHistory.InitVars
            End If
        End If
        Me.table_AgentTrailerHst = CType(MyBase.Tables("_AgentTrailerHst"),_AgentTrailerHstDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentTrailerHst) Is Nothing) Then
                Me.table_AgentTrailerHst.InitVars
            End If
        End If
        Me.tablesp_GenAgentAccountHist = CType(MyBase.Tables("sp_GenAgentAccountHist"),sp_GenAgentAccountHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenAgentAccountHist) Is Nothing) Then
                Me.tablesp_GenAgentAccountHist.InitVars
            End If
        End If
        Me.tablesp_GenerateAgentOverridingHst = CType(MyBase.Tables("sp_GenerateAgentOverridingHst"),sp_GenerateAgentOverridingHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateAgentOverridingHst) Is Nothing) Then
                Me.tablesp_GenerateAgentOverridingHst.InitVars
            End If
        End If
        Me.tablesp_GenerateAgentTrailerHist = CType(MyBase.Tables("sp_GenerateAgentTrailerHist"),sp_GenerateAgentTrailerHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateAgentTrailerHist) Is Nothing) Then
                Me.tablesp_GenerateAgentTrailerHist.InitVars
            End If
        End If
        Me.tablesp_RollAgentComm = CType(MyBase.Tables("sp_RollAgentComm"),sp_RollAgentCommDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RollAgentComm) Is Nothing) Then
                Me.tablesp_RollAgentComm.InitVars
            End If
        End If
        Me.tablespGetAgentAccountCommSum = CType(MyBase.Tables("spGetAgentAccountCommSum"),spGetAgentAccountCommSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetAgentAccountCommSum) Is Nothing) Then
                Me.tablespGetAgentAccountCommSum.InitVars
            End If
        End If
        Me.tablespGetAgentAccountCommDetails = CType(MyBase.Tables("spGetAgentAccountCommDetails"),spGetAgentAccountCommDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetAgentAccountCommDetails) Is Nothing) Then
                Me.tablespGetAgentAccountCommDetails.InitVars
            End If
        End If
        Me.tablev_AgentAccountHst = CType(MyBase.Tables("v_AgentAccountHst"),v_AgentAccountHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_AgentAccountHst) Is Nothing) Then
                Me.tablev_AgentAccountHst.InitVars
            End If
        End If
        Me.tablespGetAgentListing = CType(MyBase.Tables("spGetAgentListing"),spGetAgentListingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetAgentListing) Is Nothing) Then
                Me.tablespGetAgentListing.InitVars
            End If
        End If
        Me.tablev_AgentOverrideHistory = CType(MyBase.Tables("v_AgentOverrideHistory"),v_AgentOverrideHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_AgentOverrideHistory) Is Nothing) Then
                Me.tablev_AgentOverrideHistory.InitVars
            End If
        End If
        Me.tablev_AgentTrailerHst = CType(MyBase.Tables("v_AgentTrailerHst"),v_AgentTrailerHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_AgentTrailerHst) Is Nothing) Then
                Me.tablev_AgentTrailerHst.InitVars
            End If
        End If
        Me.tablespCalcAgentBaseComm = CType(MyBase.Tables("spCalcAgentBaseComm"),spCalcAgentBaseCommDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCalcAgentBaseComm) Is Nothing) Then
                Me.tablespCalcAgentBaseComm.InitVars
            End If
        End If
        Me.table_AgentComCategorySdf = CType(MyBase.Tables("_AgentComCategorySdf"),_AgentComCategorySdfDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentComCategorySdf) Is Nothing) Then
                Me.table_AgentComCategorySdf.InitVars
            End If
        End If
        Me.table_AgentSdf = CType(MyBase.Tables("_AgentSdf"),_AgentSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentSdf) Is Nothing) Then
                Me.table_AgentSdf.InitVars
            End If
        End If
        Me.table_AgentPaymentTrn = CType(MyBase.Tables("_AgentPaymentTrn"),_AgentPaymentTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentPaymentTrn) Is Nothing) Then
                Me.table_AgentPaymentTrn.InitVars
            End If
        End If
        Me.tableBoDORDAVIOPaymentSettlementTrn = CType(MyBase.Tables("BoDORDAVIOPaymentSettlementTrn"),BoDORDAVIOPaymentSettlementTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOPaymentSettlementTrn) Is Nothing) Then
                Me.tableBoDORDAVIOPaymentSettlementTrn.InitVars
            End If
        End If
        Me.table_AgentChargeCodeSdf = CType(MyBase.Tables("_AgentChargeCodeSdf"),_AgentChargeCodeSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentChargeCodeSdf) Is Nothing) Then
                Me.table_AgentChargeCodeSdf.InitVars
            End If
        End If
        Me.table_AgentCommChartSdf = CType(MyBase.Tables("_AgentCommChartSdf"),_AgentCommChartSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentCommChartSdf) Is Nothing) Then
                Me.table_AgentCommChartSdf.InitVars
            End If
        End If
        Me.tablespCalcCapitalInjSalesCharge = CType(MyBase.Tables("spCalcCapitalInjSalesCharge"),spCalcCapitalInjSalesChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCalcCapitalInjSalesCharge) Is Nothing) Then
                Me.tablespCalcCapitalInjSalesCharge.InitVars
            End If
        End If
        Me.table_AgentCampaignSdf = CType(MyBase.Tables("_AgentCampaignSdf"),_AgentCampaignSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.table_AgentCampaignSdf) Is Nothing) Then
                Me.table_AgentCampaignSdf.InitVars
            End If
        End If
        Me.tableAgentTransbyCloseDate = CType(MyBase.Tables("AgentTransbyCloseDate"),AgentTransbyCloseDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentTransbyCloseDate) Is Nothing) Then
                Me.tableAgentTransbyCloseDate.InitVars
            End If
        End If
        Me.tablepvAgencyClosingDateHstSortDesc = CType(MyBase.Tables("pvAgencyClosingDateHstSortDesc"),pvAgencyClosingDateHstSortDescDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvAgencyClosingDateHstSortDesc) Is Nothing) Then
                Me.tablepvAgencyClosingDateHstSortDesc.InitVars
            End If
        End If
        Me.tablespReCalcAgentBaseCommTrn = CType(MyBase.Tables("spReCalcAgentBaseCommTrn"),spReCalcAgentBaseCommTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespReCalcAgentBaseCommTrn) Is Nothing) Then
                Me.tablespReCalcAgentBaseCommTrn.InitVars
            End If
        End If
        Me.relationFK__AgentTrailerCommSdf__AgentComCategorySdf = Me.Relations("FK__AgentTrailerCommSdf__AgentComCategorySdf")
        Me.relationFK__AgentMasterHst__AgentSdf2 = Me.Relations("FK__AgentMasterHst__AgentSdf2")
        Me.relationFK__AgentMasterHst__AgentSdf11 = Me.Relations("FK__AgentMasterHst__AgentSdf11")
        Me.relationFK__AgentOverrideHistory__AgentSdf1 = Me.Relations("FK__AgentOverrideHistory__AgentSdf1")
        Me.relationFK__AgentTrailerHst__AgentSdf2 = Me.Relations("FK__AgentTrailerHst__AgentSdf2")
        Me.relationFK__AgentTrailerHst__AgentSdf11 = Me.Relations("FK__AgentTrailerHst__AgentSdf11")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProAgyBo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProAgyBo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table_AgentTrailerCommSdf = New _AgentTrailerCommSdfDataTable()
        MyBase.Tables.Add(Me.table_AgentTrailerCommSdf)
        Me.table_AgentMasterHst = New _AgentMasterHstDataTable()
        MyBase.Tables.Add(Me.table_AgentMasterHst)
        Me.tablesp_CreateAgentPair = New sp_CreateAgentPairDataTable()
        MyBase.Tables.Add(Me.tablesp_CreateAgentPair)
        Me.table_AgencyClosingDateHst = New _AgencyClosingDateHstDataTable()
        MyBase.Tables.Add(Me.table_AgencyClosingDateHst)
        Me.table_AgencyProcessSequenceSdf = New _AgencyProcessSequenceSdfDataTable()
        MyBase.Tables.Add(Me.table_AgencyProcessSequenceSdf)
        Me.table_AgentAccountHst = New _AgentAccountHstDataTable()
        MyBase.Tables.Add(Me.table_AgentAccountHst)
        Me.table_AgentOverrideHistory = New _AgentOverrideHistoryDataTable()
        MyBase.Tables.Add(Me.table_AgentOverrideHistory)
        Me.table_AgentTrailerHst = New _AgentTrailerHstDataTable()
        MyBase.Tables.Add(Me.table_AgentTrailerHst)
        Me.tablesp_GenAgentAccountHist = New sp_GenAgentAccountHistDataTable()
        MyBase.Tables.Add(Me.tablesp_GenAgentAccountHist)
        Me.tablesp_GenerateAgentOverridingHst = New sp_GenerateAgentOverridingHstDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateAgentOverridingHst)
        Me.tablesp_GenerateAgentTrailerHist = New sp_GenerateAgentTrailerHistDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateAgentTrailerHist)
        Me.tablesp_RollAgentComm = New sp_RollAgentCommDataTable()
        MyBase.Tables.Add(Me.tablesp_RollAgentComm)
        Me.tablespGetAgentAccountCommSum = New spGetAgentAccountCommSumDataTable()
        MyBase.Tables.Add(Me.tablespGetAgentAccountCommSum)
        Me.tablespGetAgentAccountCommDetails = New spGetAgentAccountCommDetailsDataTable()
        MyBase.Tables.Add(Me.tablespGetAgentAccountCommDetails)
        Me.tablev_AgentAccountHst = New v_AgentAccountHstDataTable()
        MyBase.Tables.Add(Me.tablev_AgentAccountHst)
        Me.tablespGetAgentListing = New spGetAgentListingDataTable()
        MyBase.Tables.Add(Me.tablespGetAgentListing)
        Me.tablev_AgentOverrideHistory = New v_AgentOverrideHistoryDataTable()
        MyBase.Tables.Add(Me.tablev_AgentOverrideHistory)
        Me.tablev_AgentTrailerHst = New v_AgentTrailerHstDataTable()
        MyBase.Tables.Add(Me.tablev_AgentTrailerHst)
        Me.tablespCalcAgentBaseComm = New spCalcAgentBaseCommDataTable()
        MyBase.Tables.Add(Me.tablespCalcAgentBaseComm)
        Me.table_AgentComCategorySdf = New _AgentComCategorySdfDataTable()
        MyBase.Tables.Add(Me.table_AgentComCategorySdf)
        Me.table_AgentSdf = New _AgentSdfDataTable()
        MyBase.Tables.Add(Me.table_AgentSdf)
        Me.table_AgentPaymentTrn = New _AgentPaymentTrnDataTable()
        MyBase.Tables.Add(Me.table_AgentPaymentTrn)
        Me.tableBoDORDAVIOPaymentSettlementTrn = New BoDORDAVIOPaymentSettlementTrnDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOPaymentSettlementTrn)
        Me.table_AgentChargeCodeSdf = New _AgentChargeCodeSdfDataTable()
        MyBase.Tables.Add(Me.table_AgentChargeCodeSdf)
        Me.table_AgentCommChartSdf = New _AgentCommChartSdfDataTable()
        MyBase.Tables.Add(Me.table_AgentCommChartSdf)
        Me.tablespCalcCapitalInjSalesCharge = New spCalcCapitalInjSalesChargeDataTable()
        MyBase.Tables.Add(Me.tablespCalcCapitalInjSalesCharge)
        Me.table_AgentCampaignSdf = New _AgentCampaignSdfDataTable()
        MyBase.Tables.Add(Me.table_AgentCampaignSdf)
        Me.tableAgentTransbyCloseDate = New AgentTransbyCloseDateDataTable()
        MyBase.Tables.Add(Me.tableAgentTransbyCloseDate)
        Me.tablepvAgencyClosingDateHstSortDesc = New pvAgencyClosingDateHstSortDescDataTable()
        MyBase.Tables.Add(Me.tablepvAgencyClosingDateHstSortDesc)
        Me.tablespReCalcAgentBaseCommTrn = New spReCalcAgentBaseCommTrnDataTable()
        MyBase.Tables.Add(Me.tablespReCalcAgentBaseCommTrn)
        Me.relationFK__AgentTrailerCommSdf__AgentComCategorySdf = New Global.System.Data.DataRelation("FK__AgentTrailerCommSdf__AgentComCategorySdf", New Global.System.Data.DataColumn() {Me.table_AgentComCategorySdf.qAgentComCategoryColumn}, New Global.System.Data.DataColumn() {Me.table_AgentTrailerCommSdf.qAgentComCategoryColumn}, false)
        Me.Relations.Add(Me.relationFK__AgentTrailerCommSdf__AgentComCategorySdf)
        Me.relationFK__AgentMasterHst__AgentSdf2 = New Global.System.Data.DataRelation("FK__AgentMasterHst__AgentSdf2", New Global.System.Data.DataColumn() {Me.table_AgentSdf.qAgentCodeColumn}, New Global.System.Data.DataColumn() {Me.table_AgentMasterHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK__AgentMasterHst__AgentSdf2)
        Me.relationFK__AgentMasterHst__AgentSdf11 = New Global.System.Data.DataRelation("FK__AgentMasterHst__AgentSdf11", New Global.System.Data.DataColumn() {Me.table_AgentSdf.qAgentCodeColumn}, New Global.System.Data.DataColumn() {Me.table_AgentMasterHst.qSubAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK__AgentMasterHst__AgentSdf11)
        Me.relationFK__AgentOverrideHistory__AgentSdf1 = New Global.System.Data.DataRelation("FK__AgentOverrideHistory__AgentSdf1", New Global.System.Data.DataColumn() {Me.table_AgentSdf.qAgentCodeColumn}, New Global.System.Data.DataColumn() {Me.table_AgentOverrideHistory.qAgentcodeColumn}, false)
        Me.Relations.Add(Me.relationFK__AgentOverrideHistory__AgentSdf1)
        Me.relationFK__AgentTrailerHst__AgentSdf2 = New Global.System.Data.DataRelation("FK__AgentTrailerHst__AgentSdf2", New Global.System.Data.DataColumn() {Me.table_AgentSdf.qAgentCodeColumn}, New Global.System.Data.DataColumn() {Me.table_AgentTrailerHst.qAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK__AgentTrailerHst__AgentSdf2)
        Me.relationFK__AgentTrailerHst__AgentSdf11 = New Global.System.Data.DataRelation("FK__AgentTrailerHst__AgentSdf11", New Global.System.Data.DataColumn() {Me.table_AgentSdf.qAgentCodeColumn}, New Global.System.Data.DataColumn() {Me.table_AgentTrailerHst.qSubAgentCodeColumn}, false)
        Me.Relations.Add(Me.relationFK__AgentTrailerHst__AgentSdf11)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_AgentTrailerCommSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_AgentMasterHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_CreateAgentPair() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_AgencyClosingDateHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_AgencyProcessSequenceSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_AgentAccountHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_AgentOverrideHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_AgentTrailerHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenAgentAccountHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenerateAgentOverridingHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GenerateAgentTrailerHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RollAgentComm() As Boolean
        Return false
    End Function
    
End Class
End Namespace
