Namespace RiskkSvc
Partial Public Class dsSDFRateRef
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("BoDORDAVIOIndexSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOIndexSdfDataTable(ds.Tables("BoDORDAVIOIndexSdf")))
            End If
            If (Not (ds.Tables("BoDORDAVIOInterestRateSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOInterestRateSdfDataTable(ds.Tables("BoDORDAVIOInterestRateSdf")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFloatIndexRateSDFSelect")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFloatIndexRateSDFSelectDataTable(ds.Tables("paaDORDAVIOFloatIndexRateSDFSelect")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOIndexTrnCalcIndexReturn")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOIndexTrnCalcIndexReturnDataTable(ds.Tables("pBoDORDAVIOIndexTrnCalcIndexReturn")))
            End If
            If (Not (ds.Tables("BoDORDAVIOSpecialIndexSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOSpecialIndexSdfDataTable(ds.Tables("BoDORDAVIOSpecialIndexSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOIndexTypeSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOIndexTypeSdfDataTable(ds.Tables("aaDORDAVIOIndexTypeSdf")))
            End If
            If (Not (ds.Tables("BoDORDAVIOIndexTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOIndexTrnDataTable(ds.Tables("BoDORDAVIOIndexTrn")))
            End If
            If (Not (ds.Tables("BoDORDAVIOSpIndexIntRateTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOSpIndexIntRateTrnDataTable(ds.Tables("BoDORDAVIOSpIndexIntRateTrn")))
            End If
            If (Not (ds.Tables("aaDORDAVIOPriceSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOPriceSdfDataTable(ds.Tables("aaDORDAVIOPriceSdf")))
            End If
            If (Not (ds.Tables("sp_ChangeStockCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ChangeStockCodeDataTable(ds.Tables("sp_ChangeStockCode")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCurrencyPairSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCurrencyPairSdfDataTable(ds.Tables("aaDORDAVIOCurrencyPairSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBenchmarkSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBenchmarkSdfDataTable(ds.Tables("aaDORDAVIOBenchmarkSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIORateBenchmarkSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORateBenchmarkSdfDataTable(ds.Tables("aaDORDAVIORateBenchmarkSdf")))
            End If
            If (Not (ds.Tables("aaBNDInflationIndex")) Is Nothing) Then
                MyBase.Tables.Add(New aaBNDInflationIndexDataTable(ds.Tables("aaBNDInflationIndex")))
            End If
            If (Not (ds.Tables("spGenIndexByIndexBasketDef")) Is Nothing) Then
                MyBase.Tables.Add(New spGenIndexByIndexBasketDefDataTable(ds.Tables("spGenIndexByIndexBasketDef")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOIndexTrnGetLastUploadDate")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOIndexTrnGetLastUploadDateDataTable(ds.Tables("pBoDORDAVIOIndexTrnGetLastUploadDate")))
            End If
            If (Not (ds.Tables("spGetPivotBenchmarkData")) Is Nothing) Then
                MyBase.Tables.Add(New spGetPivotBenchmarkDataDataTable(ds.Tables("spGetPivotBenchmarkData")))
            End If
            If (Not (ds.Tables("aaDORDAVIOCurrencyRateSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOCurrencyRateSdfDataTable(ds.Tables("aaDORDAVIOCurrencyRateSdf")))
            End If
            If (Not (ds.Tables("BoDORDAVIOIndexBasketDefSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOIndexBasketDefSdfDataTable(ds.Tables("BoDORDAVIOIndexBasketDefSdf")))
            End If
            If (Not (ds.Tables("TmpNorrotorXenosCore")) Is Nothing) Then
                MyBase.Tables.Add(New TmpNorrotorXenosCoreDataTable(ds.Tables("TmpNorrotorXenosCore")))
            End If
            If (Not (ds.Tables("TmpNorrotorXenosFAM")) Is Nothing) Then
                MyBase.Tables.Add(New TmpNorrotorXenosFAMDataTable(ds.Tables("TmpNorrotorXenosFAM")))
            End If
            If (Not (ds.Tables("TmpNorrotorNcmMovement")) Is Nothing) Then
                MyBase.Tables.Add(New TmpNorrotorNcmMovementDataTable(ds.Tables("TmpNorrotorNcmMovement")))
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
        Me.tableBoDORDAVIOIndexSdf = CType(MyBase.Tables("BoDORDAVIOIndexSdf"),BoDORDAVIOIndexSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBoDORDAVIOIndexSdf) Is Nothing) Then
                Me.tableBoDORDAVIOIndexSdf.InitVars
            End If
        End If
        Me.tableBoDORDAVIOInterestRateSdf = CType(MyBase.Tables("BoDORDAVIOInterestRateSdf"),BoDORDAVIOInterestRateSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBoDORDAVIOInterestRateSdf) Is Nothing) Then
                Me.tableBoDORDAVIOInterestRateSdf.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOFloatIndexRateSDFSelect = CType(MyBase.Tables("paaDORDAVIOFloatIndexRateSDFSelect"),paaDORDAVIOFloatIndexRateSDFSelectDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepaaDORDAVIOFloatIndexRateSDFSelect) Is Nothing) Then
                Me.tablepaaDORDAVIOFloatIndexRateSDFSelect.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOIndexTrnCalcIndexReturn = CType(MyBase.Tables("pBoDORDAVIOIndexTrnCalcIndexReturn"),pBoDORDAVIOIndexTrnCalcIndexReturnDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepBoDORDAVIOIndexTrnCalcIndexReturn) Is Nothing) Then
                Me.tablepBoDORDAVIOIndexTrnCalcIndexReturn.InitVars
            End If
        End If
        Me.tableBoDORDAVIOSpecialIndexSdf = CType(MyBase.Tables("BoDORDAVIOSpecialIndexSdf"),BoDORDAVIOSpecialIndexSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBoDORDAVIOSpecialIndexSdf) Is Nothing) Then
                Me.tableBoDORDAVIOSpecialIndexSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOIndexTypeSdf = CType(MyBase.Tables("aaDORDAVIOIndexTypeSdf"),aaDORDAVIOIndexTypeSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableaaDORDAVIOIndexTypeSdf) Is Nothing) Then
                Me.tableaaDORDAVIOIndexTypeSdf.InitVars
            End If
        End If
        Me.tableBoDORDAVIOIndexTrn = CType(MyBase.Tables("BoDORDAVIOIndexTrn"),BoDORDAVIOIndexTrnDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBoDORDAVIOIndexTrn) Is Nothing) Then
                Me.tableBoDORDAVIOIndexTrn.InitVars
            End If
        End If
        Me.tableBoDORDAVIOSpIndexIntRateTrn = CType(MyBase.Tables("BoDORDAVIOSpIndexIntRateTrn"),BoDORDAVIOSpIndexIntRateTrnDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBoDORDAVIOSpIndexIntRateTrn) Is Nothing) Then
                Me.tableBoDORDAVIOSpIndexIntRateTrn.InitVars
            End If
        End If
        Me.tableaaDORDAVIOPriceSdf = CType(MyBase.Tables("aaDORDAVIOPriceSdf"),aaDORDAVIOPriceSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableaaDORDAVIOPriceSdf) Is Nothing) Then
                Me.tableaaDORDAVIOPriceSdf.InitVars
            End If
        End If
        Me.tablesp_ChangeStockCode = CType(MyBase.Tables("sp_ChangeStockCode"),sp_ChangeStockCodeDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesp_ChangeStockCode) Is Nothing) Then
                Me.tablesp_ChangeStockCode.InitVars
            End If
        End If
        Me.tableaaDORDAVIOCurrencyPairSdf = CType(MyBase.Tables("aaDORDAVIOCurrencyPairSdf"),aaDORDAVIOCurrencyPairSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableaaDORDAVIOCurrencyPairSdf) Is Nothing) Then
                Me.tableaaDORDAVIOCurrencyPairSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOBenchmarkSdf = CType(MyBase.Tables("aaDORDAVIOBenchmarkSdf"),aaDORDAVIOBenchmarkSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableaaDORDAVIOBenchmarkSdf) Is Nothing) Then
                Me.tableaaDORDAVIOBenchmarkSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIORateBenchmarkSdf = CType(MyBase.Tables("aaDORDAVIORateBenchmarkSdf"),aaDORDAVIORateBenchmarkSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableaaDORDAVIORateBenchmarkSdf) Is Nothing) Then
                Me.tableaaDORDAVIORateBenchmarkSdf.InitVars
            End If
        End If
        Me.tableaaBNDInflationIndex = CType(MyBase.Tables("aaBNDInflationIndex"),aaBNDInflationIndexDataTable)
        If (initTable = True) Then
            If (Not (Me.tableaaBNDInflationIndex) Is Nothing) Then
                Me.tableaaBNDInflationIndex.InitVars
            End If
        End If
        Me.tablespGenIndexByIndexBasketDef = CType(MyBase.Tables("spGenIndexByIndexBasketDef"),spGenIndexByIndexBasketDefDataTable)
        If (initTable = True) Then
            If (Not (Me.tablespGenIndexByIndexBasketDef) Is Nothing) Then
                Me.tablespGenIndexByIndexBasketDef.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOIndexTrnGetLastUploadDate = CType(MyBase.Tables("pBoDORDAVIOIndexTrnGetLastUploadDate"),pBoDORDAVIOIndexTrnGetLastUploadDateDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepBoDORDAVIOIndexTrnGetLastUploadDate) Is Nothing) Then
                Me.tablepBoDORDAVIOIndexTrnGetLastUploadDate.InitVars
            End If
        End If
        Me.tablespGetPivotBenchmarkData = CType(MyBase.Tables("spGetPivotBenchmarkData"),spGetPivotBenchmarkDataDataTable)
        If (initTable = True) Then
            If (Not (Me.tablespGetPivotBenchmarkData) Is Nothing) Then
                Me.tablespGetPivotBenchmarkData.InitVars
            End If
        End If
        Me.tableaaDORDAVIOCurrencyRateSdf = CType(MyBase.Tables("aaDORDAVIOCurrencyRateSdf"),aaDORDAVIOCurrencyRateSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableaaDORDAVIOCurrencyRateSdf) Is Nothing) Then
                Me.tableaaDORDAVIOCurrencyRateSdf.InitVars
            End If
        End If
        Me.tableBoDORDAVIOIndexBasketDefSdf = CType(MyBase.Tables("BoDORDAVIOIndexBasketDefSdf"),BoDORDAVIOIndexBasketDefSdfDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBoDORDAVIOIndexBasketDefSdf) Is Nothing) Then
                Me.tableBoDORDAVIOIndexBasketDefSdf.InitVars
            End If
        End If
        Me.tableTmpNorrotorXenosCore = CType(MyBase.Tables("TmpNorrotorXenosCore"),TmpNorrotorXenosCoreDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTmpNorrotorXenosCore) Is Nothing) Then
                Me.tableTmpNorrotorXenosCore.InitVars
            End If
        End If
        Me.tableTmpNorrotorXenosFAM = CType(MyBase.Tables("TmpNorrotorXenosFAM"),TmpNorrotorXenosFAMDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTmpNorrotorXenosFAM) Is Nothing) Then
                Me.tableTmpNorrotorXenosFAM.InitVars
            End If
        End If
        Me.tableTmpNorrotorNcmMovement = CType(MyBase.Tables("TmpNorrotorNcmMovement"),TmpNorrotorNcmMovementDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTmpNorrotorNcmMovement) Is Nothing) Then
                Me.tableTmpNorrotorNcmMovement.InitVars
            End If
        End If
        Me.relationFK_aaDORDAVIOBenchmarkRateSdf_aaDORDAVIOBenchmarkSdf = Me.Relations("FK_aaDORDAVIOBenchmarkRateSdf_aaDORDAVIOBenchmarkSdf")
        Me.relationFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeSdf = Me.Relations("FK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeSdf")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSDFRateRef"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSDFRateRef.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBoDORDAVIOIndexSdf = New BoDORDAVIOIndexSdfDataTable
        MyBase.Tables.Add(Me.tableBoDORDAVIOIndexSdf)
        Me.tableBoDORDAVIOInterestRateSdf = New BoDORDAVIOInterestRateSdfDataTable
        MyBase.Tables.Add(Me.tableBoDORDAVIOInterestRateSdf)
        Me.tablepaaDORDAVIOFloatIndexRateSDFSelect = New paaDORDAVIOFloatIndexRateSDFSelectDataTable
        MyBase.Tables.Add(Me.tablepaaDORDAVIOFloatIndexRateSDFSelect)
        Me.tablepBoDORDAVIOIndexTrnCalcIndexReturn = New pBoDORDAVIOIndexTrnCalcIndexReturnDataTable
        MyBase.Tables.Add(Me.tablepBoDORDAVIOIndexTrnCalcIndexReturn)
        Me.tableBoDORDAVIOSpecialIndexSdf = New BoDORDAVIOSpecialIndexSdfDataTable
        MyBase.Tables.Add(Me.tableBoDORDAVIOSpecialIndexSdf)
        Me.tableaaDORDAVIOIndexTypeSdf = New aaDORDAVIOIndexTypeSdfDataTable
        MyBase.Tables.Add(Me.tableaaDORDAVIOIndexTypeSdf)
        Me.tableBoDORDAVIOIndexTrn = New BoDORDAVIOIndexTrnDataTable
        MyBase.Tables.Add(Me.tableBoDORDAVIOIndexTrn)
        Me.tableBoDORDAVIOSpIndexIntRateTrn = New BoDORDAVIOSpIndexIntRateTrnDataTable
        MyBase.Tables.Add(Me.tableBoDORDAVIOSpIndexIntRateTrn)
        Me.tableaaDORDAVIOPriceSdf = New aaDORDAVIOPriceSdfDataTable
        MyBase.Tables.Add(Me.tableaaDORDAVIOPriceSdf)
        Me.tablesp_ChangeStockCode = New sp_ChangeStockCodeDataTable
        MyBase.Tables.Add(Me.tablesp_ChangeStockCode)
        Me.tableaaDORDAVIOCurrencyPairSdf = New aaDORDAVIOCurrencyPairSdfDataTable
        MyBase.Tables.Add(Me.tableaaDORDAVIOCurrencyPairSdf)
        Me.tableaaDORDAVIOBenchmarkSdf = New aaDORDAVIOBenchmarkSdfDataTable
        MyBase.Tables.Add(Me.tableaaDORDAVIOBenchmarkSdf)
        Me.tableaaDORDAVIORateBenchmarkSdf = New aaDORDAVIORateBenchmarkSdfDataTable
        MyBase.Tables.Add(Me.tableaaDORDAVIORateBenchmarkSdf)
        Me.tableaaBNDInflationIndex = New aaBNDInflationIndexDataTable
        MyBase.Tables.Add(Me.tableaaBNDInflationIndex)
        Me.tablespGenIndexByIndexBasketDef = New spGenIndexByIndexBasketDefDataTable
        MyBase.Tables.Add(Me.tablespGenIndexByIndexBasketDef)
        Me.tablepBoDORDAVIOIndexTrnGetLastUploadDate = New pBoDORDAVIOIndexTrnGetLastUploadDateDataTable
        MyBase.Tables.Add(Me.tablepBoDORDAVIOIndexTrnGetLastUploadDate)
        Me.tablespGetPivotBenchmarkData = New spGetPivotBenchmarkDataDataTable
        MyBase.Tables.Add(Me.tablespGetPivotBenchmarkData)
        Me.tableaaDORDAVIOCurrencyRateSdf = New aaDORDAVIOCurrencyRateSdfDataTable
        MyBase.Tables.Add(Me.tableaaDORDAVIOCurrencyRateSdf)
        Me.tableBoDORDAVIOIndexBasketDefSdf = New BoDORDAVIOIndexBasketDefSdfDataTable
        MyBase.Tables.Add(Me.tableBoDORDAVIOIndexBasketDefSdf)
        Me.tableTmpNorrotorXenosCore = New TmpNorrotorXenosCoreDataTable
        MyBase.Tables.Add(Me.tableTmpNorrotorXenosCore)
        Me.tableTmpNorrotorXenosFAM = New TmpNorrotorXenosFAMDataTable
        MyBase.Tables.Add(Me.tableTmpNorrotorXenosFAM)
        Me.tableTmpNorrotorNcmMovement = New TmpNorrotorNcmMovementDataTable
        MyBase.Tables.Add(Me.tableTmpNorrotorNcmMovement)
        Me.relationFK_aaDORDAVIOBenchmarkRateSdf_aaDORDAVIOBenchmarkSdf = New Global.System.Data.DataRelation("FK_aaDORDAVIOBenchmarkRateSdf_aaDORDAVIOBenchmarkSdf", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOBenchmarkSdf.qBenchmarkCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaDORDAVIORateBenchmarkSdf.qBenchmarkCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaDORDAVIOBenchmarkRateSdf_aaDORDAVIOBenchmarkSdf)
        Me.relationFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeSdf = New Global.System.Data.DataRelation("FK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeSdf", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOIndexTypeSdf.qIndexTypeColumn}, New Global.System.Data.DataColumn() {Me.tableaaBNDInflationIndex.qIndexCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeSdf)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOIndexSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOInterestRateSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOFloatIndexRateSDFSelect() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepBoDORDAVIOIndexTrnCalcIndexReturn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOSpecialIndexSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOIndexTypeSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOIndexTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOSpIndexIntRateTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOPriceSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_ChangeStockCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOCurrencyPairSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOBenchmarkSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIORateBenchmarkSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaBNDInflationIndex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespGenIndexByIndexBasketDef() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepBoDORDAVIOIndexTrnGetLastUploadDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespGetPivotBenchmarkData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOCurrencyRateSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBoDORDAVIOIndexBasketDefSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTmpNorrotorXenosCore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTmpNorrotorXenosFAM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTmpNorrotorNcmMovement() As Boolean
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
        Dim ds As dsSDFRateRef = New dsSDFRateRef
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoDORDAVIOIndexSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOIndexSdfRow)
        
        Private columnqIndexBenchmark As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnIndexFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoDORDAVIOIndexSdf"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOIndexSdfRowChanging As BoDORDAVIOIndexSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOIndexSdfRowChanged As BoDORDAVIOIndexSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOIndexSdfRowDeleting As BoDORDAVIOIndexSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOIndexSdfRowDeleted As BoDORDAVIOIndexSdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFRateRef = New dsSDFRateRef()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoDORDAVIOIndexSdfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
End Class
End Namespace
