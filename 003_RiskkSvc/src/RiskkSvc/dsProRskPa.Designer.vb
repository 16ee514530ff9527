Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class dsProRskPa
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spFundAnalyticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of spFundAnalyticsRow)
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnStockDesc As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnKLSESectorName As Global.System.Data.DataColumn
        
        Private columnCountryName As Global.System.Data.DataColumn
        
        Private columnIssuerGrpName As Global.System.Data.DataColumn
        
        Private columnRating As Global.System.Data.DataColumn
        
        Private columnRatingAgency As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnPriceCurr As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnUnrealised As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
        Private columnPercMVNAV As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnBeta As Global.System.Data.DataColumn
        
        Private columnVaRReturn As Global.System.Data.DataColumn
        
        Private columnCVaRReturn As Global.System.Data.DataColumn
        
        Private columnStockVol As Global.System.Data.DataColumn
        
        Private columnIndexVol As Global.System.Data.DataColumn
        
        Private columnTrackingError As Global.System.Data.DataColumn
        
        Private columnPeriodStockRtn As Global.System.Data.DataColumn
        
        Private columnPeriodIndexRtn As Global.System.Data.DataColumn
        
        Private columnT1 As Global.System.Data.DataColumn
        
        Private columnT2 As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property T2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spFundAnalyticsRow
            Get
                Return CType(Me.Rows(index),spFundAnalyticsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spFundAnalyticsRowChanging As spFundAnalyticsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spFundAnalyticsRowChanged As spFundAnalyticsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spFundAnalyticsRowDeleting As spFundAnalyticsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spFundAnalyticsRowDeleted As spFundAnalyticsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddspFundAnalyticsRow(ByVal row As spFundAnalyticsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspFundAnalyticsRow(ByVal qStockCode As String, ByVal StockName As String, ByVal StockDesc As String, ByVal qAssetClass As String, ByVal StockCurrency As String, ByVal KLSESectorName As String, ByVal CountryName As String, ByVal IssuerGrpName As String, ByVal Rating As String, ByVal RatingAgency As String, ByVal UnitFaceValue As Double, ByVal PriceCurr As Double, ByVal ExchgRate As Double, ByVal Unrealised As Decimal, ByVal MarketValueFC As Double, ByVal PercMVNAV As Double, ByVal NAV As Decimal, ByVal Beta As Double, ByVal VaRReturn As Double, ByVal CVaRReturn As Double, ByVal StockVol As Double, ByVal IndexVol As Double, ByVal TrackingError As Double, ByVal PeriodStockRtn As Double, ByVal PeriodIndexRtn As Double, ByVal T1 As Double, ByVal T2 As Double, ByVal qProductType As String) As spFundAnalyticsRow
            Dim rowspFundAnalyticsRow As spFundAnalyticsRow = CType(Me.NewRow,spFundAnalyticsRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, StockDesc, qAssetClass, StockCurrency, KLSESectorName, CountryName, IssuerGrpName, Rating, RatingAgency, UnitFaceValue, PriceCurr, ExchgRate, Unrealised, MarketValueFC, PercMVNAV, NAV, Beta, VaRReturn, CVaRReturn, StockVol, IndexVol, TrackingError, PeriodStockRtn, PeriodIndexRtn, T1, T2, qProductType}
            rowspFundAnalyticsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspFundAnalyticsRow)
            Return rowspFundAnalyticsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spFundAnalyticsDataTable = CType(MyBase.Clone,spFundAnalyticsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spFundAnalyticsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnStockDesc = MyBase.Columns("StockDesc")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnKLSESectorName = MyBase.Columns("KLSESectorName")
            Me.columnCountryName = MyBase.Columns("CountryName")
            Me.columnIssuerGrpName = MyBase.Columns("IssuerGrpName")
            Me.columnRating = MyBase.Columns("Rating")
            Me.columnRatingAgency = MyBase.Columns("RatingAgency")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnUnrealised = MyBase.Columns("Unrealised")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnPercMVNAV = MyBase.Columns("PercMVNAV")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnBeta = MyBase.Columns("Beta")
            Me.columnVaRReturn = MyBase.Columns("VaRReturn")
            Me.columnCVaRReturn = MyBase.Columns("CVaRReturn")
            Me.columnStockVol = MyBase.Columns("StockVol")
            Me.columnIndexVol = MyBase.Columns("IndexVol")
            Me.columnTrackingError = MyBase.Columns("TrackingError")
            Me.columnPeriodStockRtn = MyBase.Columns("PeriodStockRtn")
            Me.columnPeriodIndexRtn = MyBase.Columns("PeriodIndexRtn")
            Me.columnT1 = MyBase.Columns("T1")
            Me.columnT2 = MyBase.Columns("T2")
            Me.columnqProductType = MyBase.Columns("qProductType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnStockDesc = New Global.System.Data.DataColumn("StockDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDesc)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnKLSESectorName = New Global.System.Data.DataColumn("KLSESectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKLSESectorName)
            Me.columnCountryName = New Global.System.Data.DataColumn("CountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryName)
            Me.columnIssuerGrpName = New Global.System.Data.DataColumn("IssuerGrpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuerGrpName)
            Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRating)
            Me.columnRatingAgency = New Global.System.Data.DataColumn("RatingAgency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingAgency)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUnrealised = New Global.System.Data.DataColumn("Unrealised", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealised)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnPercMVNAV = New Global.System.Data.DataColumn("PercMVNAV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercMVNAV)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnBeta = New Global.System.Data.DataColumn("Beta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeta)
            Me.columnVaRReturn = New Global.System.Data.DataColumn("VaRReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVaRReturn)
            Me.columnCVaRReturn = New Global.System.Data.DataColumn("CVaRReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVaRReturn)
            Me.columnStockVol = New Global.System.Data.DataColumn("StockVol", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockVol)
            Me.columnIndexVol = New Global.System.Data.DataColumn("IndexVol", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexVol)
            Me.columnTrackingError = New Global.System.Data.DataColumn("TrackingError", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackingError)
            Me.columnPeriodStockRtn = New Global.System.Data.DataColumn("PeriodStockRtn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodStockRtn)
            Me.columnPeriodIndexRtn = New Global.System.Data.DataColumn("PeriodIndexRtn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodIndexRtn)
            Me.columnT1 = New Global.System.Data.DataColumn("T1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1)
            Me.columnT2 = New Global.System.Data.DataColumn("T2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.MaxLength = 50
            Me.columnStockDesc.MaxLength = 70
            Me.columnqAssetClass.MaxLength = 10
            Me.columnStockCurrency.MaxLength = 3
            Me.columnKLSESectorName.MaxLength = 150
            Me.columnCountryName.MaxLength = 50
            Me.columnIssuerGrpName.MaxLength = 50
            Me.columnRating.MaxLength = 30
            Me.columnRatingAgency.MaxLength = 5
            Me.columnqProductType.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewspFundAnalyticsRow() As spFundAnalyticsRow
            Return CType(Me.NewRow,spFundAnalyticsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spFundAnalyticsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spFundAnalyticsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spFundAnalyticsRowChangedEvent) Is Nothing) Then
                RaiseEvent spFundAnalyticsRowChanged(Me, New spFundAnalyticsRowChangeEvent(CType(e.Row,spFundAnalyticsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spFundAnalyticsRowChangingEvent) Is Nothing) Then
                RaiseEvent spFundAnalyticsRowChanging(Me, New spFundAnalyticsRowChangeEvent(CType(e.Row,spFundAnalyticsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spFundAnalyticsRowDeletedEvent) Is Nothing) Then
                RaiseEvent spFundAnalyticsRowDeleted(Me, New spFundAnalyticsRowChangeEvent(CType(e.Row,spFundAnalyticsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spFundAnalyticsRowDeletingEvent) Is Nothing) Then
                RaiseEvent spFundAnalyticsRowDeleting(Me, New spFundAnalyticsRowChangeEvent(CType(e.Row,spFundAnalyticsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovespFundAnalyticsRow(ByVal row As spFundAnalyticsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsProRskPa = New dsProRskPa()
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
            attribute2.FixedValue = "spFundAnalyticsDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetFundTWRRDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetFundTWRRRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnqManagerCode As Global.System.Data.DataColumn
        
        Private columnTWRR_DAY As Global.System.Data.DataColumn
        
        Private columnTWRR_MTH As Global.System.Data.DataColumn
        
        Private columnTWRR_YTD As Global.System.Data.DataColumn
        
        Private columnTWRR_3MTH As Global.System.Data.DataColumn
        
        Private columnTWRR_6MTH As Global.System.Data.DataColumn
        
        Private columnTWRR_1YR As Global.System.Data.DataColumn
        
        Private columnTWRR_3YR As Global.System.Data.DataColumn
        
        Private columnTWRR_5YR As Global.System.Data.DataColumn
        
        Private columndtLstMthEnd As Global.System.Data.DataColumn
        
        Private columndtLstYREnd As Global.System.Data.DataColumn
        
        Private columndtLstDay As Global.System.Data.DataColumn
        
        Private columndt3Mth As Global.System.Data.DataColumn
        
        Private columndt6Mth As Global.System.Data.DataColumn
        
        Private columndt1YR As Global.System.Data.DataColumn
        
        Private columndt3YR As Global.System.Data.DataColumn
        
        Private columndt5YR As Global.System.Data.DataColumn
        
        Private columndtWK As Global.System.Data.DataColumn
        
        Private columnqIndexBenchmark As Global.System.Data.DataColumn
        
        Private columnINDEX_DAY As Global.System.Data.DataColumn
        
        Private columnINDEX_MTH As Global.System.Data.DataColumn
        
        Private columnINDEX_YTD As Global.System.Data.DataColumn
        
        Private columnINDEX_3MTH As Global.System.Data.DataColumn
        
        Private columnINDEX_6MTH As Global.System.Data.DataColumn
        
        Private columnINDEX_1YR As Global.System.Data.DataColumn
        
        Private columnINDEX_3YR As Global.System.Data.DataColumn
        
        Private columnINDEX_5YR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetFundTWRR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qManagerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqManagerCode
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
