Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class dsSDFAccounting
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableaaDORDAVIOAssetClassSdf = CType(MyBase.Tables("aaDORDAVIOAssetClassSdf"),aaDORDAVIOAssetClassSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAssetClassSdf) Is Nothing) Then
                Me.tableaaDORDAVIOAssetClassSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinancialInstSdf = CType(MyBase.Tables("aaDORDAVIOFinancialInstSdf"),aaDORDAVIOFinancialInstSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinancialInstSdf) Is Nothing) Then
                Me.tableaaDORDAVIOFinancialInstSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinGrouping1Sdf = CType(MyBase.Tables("aaDORDAVIOFinGrouping1Sdf"),aaDORDAVIOFinGrouping1SdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinGrouping1Sdf) Is Nothing) Then
                Me.tableaaDORDAVIOFinGrouping1Sdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinGrouping2Sdf = CType(MyBase.Tables("aaDORDAVIOFinGrouping2Sdf"),aaDORDAVIOFinGrouping2SdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinGrouping2Sdf) Is Nothing) Then
                Me.tableaaDORDAVIOFinGrouping2Sdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinGroupingSdf = CType(MyBase.Tables("aaDORDAVIOFinGroupingSdf"),aaDORDAVIOFinGroupingSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinGroupingSdf) Is Nothing) Then
                Me.tableaaDORDAVIOFinGroupingSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOPaymentModeSdf = CType(MyBase.Tables("aaDORDAVIOPaymentModeSdf"),aaDORDAVIOPaymentModeSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOPaymentModeSdf) Is Nothing) Then
                Me.tableaaDORDAVIOPaymentModeSdf.InitVars
            End If
        End If
        Me.tableBoAAAGLChartSdf = CType(MyBase.Tables("BoAAAGLChartSdf"),BoAAAGLChartSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGLChartSdf) Is Nothing) Then
                Me.tableBoAAAGLChartSdf.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOBankAccountSdfSelectByPaymentEntity = CType(MyBase.Tables("paaDORDAVIOBankAccountSdfSelectByPaymentEntity"),paaDORDAVIOBankAccountSdfSelectByPaymentEntityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOBankAccountSdfSelectByPaymentEntity) Is Nothing) Then
                Me.tablepaaDORDAVIOBankAccountSdfSelectByPaymentEntity.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOPaymentModeSdfLookUp = CType(MyBase.Tables("paaDORDAVIOPaymentModeSdfLookUp"),paaDORDAVIOPaymentModeSdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOPaymentModeSdfLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOPaymentModeSdfLookUp.InitVars
            End If
        End If
        Me.tablepBoAAAGLChartSdfSelectRecCntBlockCnt = CType(MyBase.Tables("pBoAAAGLChartSdfSelectRecCntBlockCnt"),pBoAAAGLChartSdfSelectRecCntBlockCntDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAGLChartSdfSelectRecCntBlockCnt) Is Nothing) Then
                Me.tablepBoAAAGLChartSdfSelectRecCntBlockCnt.InitVars
            End If
        End If
        Me.tableBoAAAGLMapLibrarySdf = CType(MyBase.Tables("BoAAAGLMapLibrarySdf"),BoAAAGLMapLibrarySdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGLMapLibrarySdf) Is Nothing) Then
                Me.tableBoAAAGLMapLibrarySdf.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOBankAccountSdfSelectBankGL = CType(MyBase.Tables("paaDORDAVIOBankAccountSdfSelectBankGL"),paaDORDAVIOBankAccountSdfSelectBankGLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOBankAccountSdfSelectBankGL) Is Nothing) Then
                Me.tablepaaDORDAVIOBankAccountSdfSelectBankGL.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOBankAccSdfLookupByPaymentEntity = CType(MyBase.Tables("paaDORDAVIOBankAccSdfLookupByPaymentEntity"),paaDORDAVIOBankAccSdfLookupByPaymentEntityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOBankAccSdfLookupByPaymentEntity) Is Nothing) Then
                Me.tablepaaDORDAVIOBankAccSdfLookupByPaymentEntity.InitVars
            End If
        End If
        Me.tablepBoAAAGLChartSdfSelectForMJ = CType(MyBase.Tables("pBoAAAGLChartSdfSelectForMJ"),pBoAAAGLChartSdfSelectForMJDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAGLChartSdfSelectForMJ) Is Nothing) Then
                Me.tablepBoAAAGLChartSdfSelectForMJ.InitVars
            End If
        End If
        Me.tablespRptDEWithDist = CType(MyBase.Tables("spRptDEWithDist"),spRptDEWithDistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRptDEWithDist) Is Nothing) Then
                Me.tablespRptDEWithDist.InitVars
            End If
        End If
        Me.tablefn_GetTrnAccGLCode = CType(MyBase.Tables("fn_GetTrnAccGLCode"),fn_GetTrnAccGLCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_GetTrnAccGLCode) Is Nothing) Then
                Me.tablefn_GetTrnAccGLCode.InitVars
            End If
        End If
        Me.tablefn_GetMstAccGLCode = CType(MyBase.Tables("fn_GetMstAccGLCode"),fn_GetMstAccGLCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_GetMstAccGLCode) Is Nothing) Then
                Me.tablefn_GetMstAccGLCode.InitVars
            End If
        End If
        Me.tablefn_GetSettAccGLCode = CType(MyBase.Tables("fn_GetSettAccGLCode"),fn_GetSettAccGLCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_GetSettAccGLCode) Is Nothing) Then
                Me.tablefn_GetSettAccGLCode.InitVars
            End If
        End If
        Me.tablesp_GetMstAccGLCode = CType(MyBase.Tables("sp_GetMstAccGLCode"),sp_GetMstAccGLCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetMstAccGLCode) Is Nothing) Then
                Me.tablesp_GetMstAccGLCode.InitVars
            End If
        End If
        Me.tableaaDORDAVIOBankAccountSdf = CType(MyBase.Tables("aaDORDAVIOBankAccountSdf"),aaDORDAVIOBankAccountSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOBankAccountSdf) Is Nothing) Then
                Me.tableaaDORDAVIOBankAccountSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOBankAccountSdfSql = CType(MyBase.Tables("aaDORDAVIOBankAccountSdfSql"),aaDORDAVIOBankAccountSdfSqlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOBankAccountSdfSql) Is Nothing) Then
                Me.tableaaDORDAVIOBankAccountSdfSql.InitVars
            End If
        End If
        Me.tableBoDORDAVIOFeeAccrualTypeSdf = CType(MyBase.Tables("BoDORDAVIOFeeAccrualTypeSdf"),BoDORDAVIOFeeAccrualTypeSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOFeeAccrualTypeSdf) Is Nothing) Then
                Me.tableBoDORDAVIOFeeAccrualTypeSdf.InitVars
            End If
        End If
        Me.tableBoDORDAVIOFeeAccrualSdf = CType(MyBase.Tables("BoDORDAVIOFeeAccrualSdf"),BoDORDAVIOFeeAccrualSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOFeeAccrualSdf) Is Nothing) Then
                Me.tableBoDORDAVIOFeeAccrualSdf.InitVars
            End If
        End If
        Me.tableBoDORDAVIOFeeAccrualTrnHst = CType(MyBase.Tables("BoDORDAVIOFeeAccrualTrnHst"),BoDORDAVIOFeeAccrualTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOFeeAccrualTrnHst) Is Nothing) Then
                Me.tableBoDORDAVIOFeeAccrualTrnHst.InitVars
            End If
        End If
        Me.tableBoDORDAVIOFeeAccrualTempTrn = CType(MyBase.Tables("BoDORDAVIOFeeAccrualTempTrn"),BoDORDAVIOFeeAccrualTempTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOFeeAccrualTempTrn) Is Nothing) Then
                Me.tableBoDORDAVIOFeeAccrualTempTrn.InitVars
            End If
        End If
        Me.tablespCreateFeeAccrualJournal = CType(MyBase.Tables("spCreateFeeAccrualJournal"),spCreateFeeAccrualJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateFeeAccrualJournal) Is Nothing) Then
                Me.tablespCreateFeeAccrualJournal.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinGrouping3Sdf = CType(MyBase.Tables("aaDORDAVIOFinGrouping3Sdf"),aaDORDAVIOFinGrouping3SdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinGrouping3Sdf) Is Nothing) Then
                Me.tableaaDORDAVIOFinGrouping3Sdf.InitVars
            End If
        End If
        Me.tableBoAAAGLAssetFinGrpSdf = CType(MyBase.Tables("BoAAAGLAssetFinGrpSdf"),BoAAAGLAssetFinGrpSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGLAssetFinGrpSdf) Is Nothing) Then
                Me.tableBoAAAGLAssetFinGrpSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOSettlementCodeSdf = CType(MyBase.Tables("aaDORDAVIOSettlementCodeSdf"),aaDORDAVIOSettlementCodeSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOSettlementCodeSdf) Is Nothing) Then
                Me.tableaaDORDAVIOSettlementCodeSdf.InitVars
            End If
        End If
        Me.tablesp_GetGLItemCode = CType(MyBase.Tables("sp_GetGLItemCode"),sp_GetGLItemCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetGLItemCode) Is Nothing) Then
                Me.tablesp_GetGLItemCode.InitVars
            End If
        End If
        Me.tablespCreateFeeAccrualJournalPMEOM = CType(MyBase.Tables("spCreateFeeAccrualJournalPMEOM"),spCreateFeeAccrualJournalPMEOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateFeeAccrualJournalPMEOM) Is Nothing) Then
                Me.tablespCreateFeeAccrualJournalPMEOM.InitVars
            End If
        End If
        Me.tableBoDORDAVIOFeeAccrualEOMTmpPmt = CType(MyBase.Tables("BoDORDAVIOFeeAccrualEOMTmpPmt"),BoDORDAVIOFeeAccrualEOMTmpPmtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOFeeAccrualEOMTmpPmt) Is Nothing) Then
                Me.tableBoDORDAVIOFeeAccrualEOMTmpPmt.InitVars
            End If
        End If
        Me.tablespCreateFeeAccrualPMEOMPmtJournal = CType(MyBase.Tables("spCreateFeeAccrualPMEOMPmtJournal"),spCreateFeeAccrualPMEOMPmtJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateFeeAccrualPMEOMPmtJournal) Is Nothing) Then
                Me.tablespCreateFeeAccrualPMEOMPmtJournal.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDate = CType(MyBase.Tables("pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDate"),pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDate) Is Nothing) Then
                Me.tablepvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDate.InitVars
            End If
        End If
        Me.tableBoDORDAVIOFeeAccrualEOMHst = CType(MyBase.Tables("BoDORDAVIOFeeAccrualEOMHst"),BoDORDAVIOFeeAccrualEOMHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOFeeAccrualEOMHst) Is Nothing) Then
                Me.tableBoDORDAVIOFeeAccrualEOMHst.InitVars
            End If
        End If
        Me.relationFK_BoDORDAVIOFeeAccrualSdf_BoDORDAVIOFeeAccrualSdf = Me.Relations("FK_BoDORDAVIOFeeAccrualSdf_BoDORDAVIOFeeAccrualSdf")
        Me.relationFK_BoDORDAVIOFeeAccrualTempTrn_BoDORDAVIOFeeAccrualTypeSdf = Me.Relations("FK_BoDORDAVIOFeeAccrualTempTrn_BoDORDAVIOFeeAccrualTypeSdf")
        Me.relationFK_BoAAAGLAssetFinGrpSdf_aaDORDAVIOFinGrouping3Sdf = Me.Relations("FK_BoAAAGLAssetFinGrpSdf_aaDORDAVIOFinGrouping3Sdf")
        Me.relationFK_BoAAAGLAssetFinGrpSdf_BoAAAGLChartSdf = Me.Relations("FK_BoAAAGLAssetFinGrpSdf_BoAAAGLChartSdf")
        Me.relationFK_BoDORDAVIOFeeAccrualSdf_aaDORDAVIOSettlementCodeSdf1 = Me.Relations("FK_BoDORDAVIOFeeAccrualSdf_aaDORDAVIOSettlementCodeSdf1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSDFAccounting"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSDFAccounting.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaaDORDAVIOAssetClassSdf = New aaDORDAVIOAssetClassSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAssetClassSdf)
        Me.tableaaDORDAVIOFinancialInstSdf = New aaDORDAVIOFinancialInstSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinancialInstSdf)
        Me.tableaaDORDAVIOFinGrouping1Sdf = New aaDORDAVIOFinGrouping1SdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinGrouping1Sdf)
        Me.tableaaDORDAVIOFinGrouping2Sdf = New aaDORDAVIOFinGrouping2SdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinGrouping2Sdf)
        Me.tableaaDORDAVIOFinGroupingSdf = New aaDORDAVIOFinGroupingSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinGroupingSdf)
        Me.tableaaDORDAVIOPaymentModeSdf = New aaDORDAVIOPaymentModeSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOPaymentModeSdf)
        Me.tableBoAAAGLChartSdf = New BoAAAGLChartSdfDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGLChartSdf)
        Me.tablepaaDORDAVIOBankAccountSdfSelectByPaymentEntity = New paaDORDAVIOBankAccountSdfSelectByPaymentEntityDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOBankAccountSdfSelectByPaymentEntity)
        Me.tablepaaDORDAVIOPaymentModeSdfLookUp = New paaDORDAVIOPaymentModeSdfLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOPaymentModeSdfLookUp)
        Me.tablepBoAAAGLChartSdfSelectRecCntBlockCnt = New pBoAAAGLChartSdfSelectRecCntBlockCntDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAGLChartSdfSelectRecCntBlockCnt)
        Me.tableBoAAAGLMapLibrarySdf = New BoAAAGLMapLibrarySdfDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGLMapLibrarySdf)
        Me.tablepaaDORDAVIOBankAccountSdfSelectBankGL = New paaDORDAVIOBankAccountSdfSelectBankGLDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOBankAccountSdfSelectBankGL)
        Me.tablepaaDORDAVIOBankAccSdfLookupByPaymentEntity = New paaDORDAVIOBankAccSdfLookupByPaymentEntityDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOBankAccSdfLookupByPaymentEntity)
        Me.tablepBoAAAGLChartSdfSelectForMJ = New pBoAAAGLChartSdfSelectForMJDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAGLChartSdfSelectForMJ)
        Me.tablespRptDEWithDist = New spRptDEWithDistDataTable()
        MyBase.Tables.Add(Me.tablespRptDEWithDist)
        Me.tablefn_GetTrnAccGLCode = New fn_GetTrnAccGLCodeDataTable()
        MyBase.Tables.Add(Me.tablefn_GetTrnAccGLCode)
        Me.tablefn_GetMstAccGLCode = New fn_GetMstAccGLCodeDataTable()
        MyBase.Tables.Add(Me.tablefn_GetMstAccGLCode)
        Me.tablefn_GetSettAccGLCode = New fn_GetSettAccGLCodeDataTable()
        MyBase.Tables.Add(Me.tablefn_GetSettAccGLCode)
        Me.tablesp_GetMstAccGLCode = New sp_GetMstAccGLCodeDataTable()
        MyBase.Tables.Add(Me.tablesp_GetMstAccGLCode)
        Me.tableaaDORDAVIOBankAccountSdf = New aaDORDAVIOBankAccountSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOBankAccountSdf)
        Me.tableaaDORDAVIOBankAccountSdfSql = New aaDORDAVIOBankAccountSdfSqlDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOBankAccountSdfSql)
        Me.tableBoDORDAVIOFeeAccrualTypeSdf = New BoDORDAVIOFeeAccrualTypeSdfDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOFeeAccrualTypeSdf)
        Me.tableBoDORDAVIOFeeAccrualSdf = New BoDORDAVIOFeeAccrualSdfDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOFeeAccrualSdf)
        Me.tableBoDORDAVIOFeeAccrualTrnHst = New BoDORDAVIOFeeAccrualTrnHstDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOFeeAccrualTrnHst)
        Me.tableBoDORDAVIOFeeAccrualTempTrn = New BoDORDAVIOFeeAccrualTempTrnDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOFeeAccrualTempTrn)
        Me.tablespCreateFeeAccrualJournal = New spCreateFeeAccrualJournalDataTable()
        MyBase.Tables.Add(Me.tablespCreateFeeAccrualJournal)
        Me.tableaaDORDAVIOFinGrouping3Sdf = New aaDORDAVIOFinGrouping3SdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinGrouping3Sdf)
        Me.tableBoAAAGLAssetFinGrpSdf = New BoAAAGLAssetFinGrpSdfDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGLAssetFinGrpSdf)
        Me.tableaaDORDAVIOSettlementCodeSdf = New aaDORDAVIOSettlementCodeSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSettlementCodeSdf)
        Me.tablesp_GetGLItemCode = New sp_GetGLItemCodeDataTable()
        MyBase.Tables.Add(Me.tablesp_GetGLItemCode)
        Me.tablespCreateFeeAccrualJournalPMEOM = New spCreateFeeAccrualJournalPMEOMDataTable()
        MyBase.Tables.Add(Me.tablespCreateFeeAccrualJournalPMEOM)
        Me.tableBoDORDAVIOFeeAccrualEOMTmpPmt = New BoDORDAVIOFeeAccrualEOMTmpPmtDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOFeeAccrualEOMTmpPmt)
        Me.tablespCreateFeeAccrualPMEOMPmtJournal = New spCreateFeeAccrualPMEOMPmtJournalDataTable()
        MyBase.Tables.Add(Me.tablespCreateFeeAccrualPMEOMPmtJournal)
        Me.tablepvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDate = New pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable()
        MyBase.Tables.Add(Me.tablepvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDate)
        Me.tableBoDORDAVIOFeeAccrualEOMHst = New BoDORDAVIOFeeAccrualEOMHstDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOFeeAccrualEOMHst)
        Me.relationFK_BoDORDAVIOFeeAccrualSdf_BoDORDAVIOFeeAccrualSdf = New Global.System.Data.DataRelation("FK_BoDORDAVIOFeeAccrualSdf_BoDORDAVIOFeeAccrualSdf", New Global.System.Data.DataColumn() {Me.tableBoDORDAVIOFeeAccrualTypeSdf.qFeeTypeColumn}, New Global.System.Data.DataColumn() {Me.tableBoDORDAVIOFeeAccrualSdf.qFeeTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_BoDORDAVIOFeeAccrualSdf_BoDORDAVIOFeeAccrualSdf)
        Me.relationFK_BoDORDAVIOFeeAccrualTempTrn_BoDORDAVIOFeeAccrualTypeSdf = New Global.System.Data.DataRelation("FK_BoDORDAVIOFeeAccrualTempTrn_BoDORDAVIOFeeAccrualTypeSdf", New Global.System.Data.DataColumn() {Me.tableBoDORDAVIOFeeAccrualTypeSdf.qFeeTypeColumn}, New Global.System.Data.DataColumn() {Me.tableBoDORDAVIOFeeAccrualTempTrn.qFeeTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_BoDORDAVIOFeeAccrualTempTrn_BoDORDAVIOFeeAccrualTypeSdf)
        Me.relationFK_BoAAAGLAssetFinGrpSdf_aaDORDAVIOFinGrouping3Sdf = New Global.System.Data.DataRelation("FK_BoAAAGLAssetFinGrpSdf_aaDORDAVIOFinGrouping3Sdf", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOFinGrouping3Sdf.qRptGrp3IDColumn}, New Global.System.Data.DataColumn() {Me.tableBoAAAGLAssetFinGrpSdf.qRptGrp3IDColumn}, false)
        Me.Relations.Add(Me.relationFK_BoAAAGLAssetFinGrpSdf_aaDORDAVIOFinGrouping3Sdf)
        Me.relationFK_BoAAAGLAssetFinGrpSdf_BoAAAGLChartSdf = New Global.System.Data.DataRelation("FK_BoAAAGLAssetFinGrpSdf_BoAAAGLChartSdf", New Global.System.Data.DataColumn() {Me.tableBoAAAGLChartSdf.qGLCodeColumn}, New Global.System.Data.DataColumn() {Me.tableBoAAAGLAssetFinGrpSdf.qGLCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_BoAAAGLAssetFinGrpSdf_BoAAAGLChartSdf)
        Me.relationFK_BoDORDAVIOFeeAccrualSdf_aaDORDAVIOSettlementCodeSdf1 = New Global.System.Data.DataRelation("FK_BoDORDAVIOFeeAccrualSdf_aaDORDAVIOSettlementCodeSdf1", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOSettlementCodeSdf.qSettleCodeColumn}, New Global.System.Data.DataColumn() {Me.tableBoDORDAVIOFeeAccrualSdf.qSettleCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_BoDORDAVIOFeeAccrualSdf_aaDORDAVIOSettlementCodeSdf1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAssetClassSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFinancialInstSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFinGrouping1Sdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFinGrouping2Sdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFinGroupingSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOPaymentModeSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoAAAGLChartSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOBankAccountSdfSelectByPaymentEntity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOPaymentModeSdfLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepBoAAAGLChartSdfSelectRecCntBlockCnt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoAAAGLMapLibrarySdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOBankAccountSdfSelectBankGL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOBankAccSdfLookupByPaymentEntity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepBoAAAGLChartSdfSelectForMJ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespRptDEWithDist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializefn_GetTrnAccGLCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializefn_GetMstAccGLCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializefn_GetSettAccGLCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetMstAccGLCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOBankAccountSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOBankAccountSdfSql() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOFeeAccrualTypeSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOFeeAccrualSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOFeeAccrualTrnHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOFeeAccrualTempTrn() As Boolean
        Return false
    End Function
    
End Class
End Namespace
