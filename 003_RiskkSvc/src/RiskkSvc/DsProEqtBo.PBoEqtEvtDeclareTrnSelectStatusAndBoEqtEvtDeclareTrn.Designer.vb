Namespace RiskkSvc
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoEqtEvtDeclareTrnSelectStatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoEqtEvtDeclareTrnSelectStatusRow)
        
        Private columnDECLAREID As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnTrnDesc As Global.System.Data.DataColumn
        
        Private columnDeclareDate As Global.System.Data.DataColumn
        
        Private columnExecuteDate As Global.System.Data.DataColumn
        
        Private columnTBasis As Global.System.Data.DataColumn
        
        Private columnRIGHTSCODE As Global.System.Data.DataColumn
        
        Private columnRIGHTSNAME As Global.System.Data.DataColumn
        
        Private columnRIGHTSDESC As Global.System.Data.DataColumn
        
        Private columnExercisePrice As Global.System.Data.DataColumn
        
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnDivRate As Global.System.Data.DataColumn
        
        Private columnTEDivRate As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnMSTCOUNT As Global.System.Data.DataColumn
        
        Private columnTRNCOUNT As Global.System.Data.DataColumn
        
        Private columnDECSTATUS As Global.System.Data.DataColumn
        
        Private columnSELECTDATE As Global.System.Data.DataColumn
        
        Private columnRoundOption As Global.System.Data.DataColumn
        
        Private columnRoundDecPoint As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnOthDivFeeRate As Global.System.Data.DataColumn
        
        Private columnReinvestmentPrice As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnSettleCurr As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleting As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleted As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoEqtEvtDeclareTrnSelectStatusRow( _
                    ByVal DECLAREID As String,  _
                    ByVal qStockCode As String,  _
                    ByVal StockName As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal TrnDesc As String,  _
                    ByVal DeclareDate As Date,  _
                    ByVal ExecuteDate As Date,  _
                    ByVal TBasis As Integer,  _
                    ByVal RIGHTSCODE As String,  _
                    ByVal RIGHTSNAME As String,  _
                    ByVal RIGHTSDESC As String,  _
                    ByVal ExercisePrice As Double,  _
                    ByVal Ratio As Decimal,  _
                    ByVal DivRate As Double,  _
                    ByVal TEDivRate As Double,  _
                    ByVal TaxRate As Double,  _
                    ByVal Remarks As String,  _
                    ByVal MSTCOUNT As Integer,  _
                    ByVal TRNCOUNT As Integer,  _
                    ByVal DECSTATUS As String,  _
                    ByVal SELECTDATE As Date,  _
                    ByVal RoundOption As Integer,  _
                    ByVal RoundDecPoint As Integer,  _
                    ByVal MaturityDate As Date,  _
                    ByVal OthDivFeeRate As Double,  _
                    ByVal ReinvestmentPrice As Double,  _
                    ByVal SettleDate As Date,  _
                    ByVal SettleCurr As String) As pBoEqtEvtDeclareTrnSelectStatusRow
            Dim rowpBoEqtEvtDeclareTrnSelectStatusRow As pBoEqtEvtDeclareTrnSelectStatusRow = CType(Me.NewRow,pBoEqtEvtDeclareTrnSelectStatusRow)
            Dim columnValuesArray() As Object = New Object() {DECLAREID, qStockCode, StockName, qTrnCode, TrnDesc, DeclareDate, ExecuteDate, TBasis, RIGHTSCODE, RIGHTSNAME, RIGHTSDESC, ExercisePrice, Ratio, DivRate, TEDivRate, TaxRate, Remarks, MSTCOUNT, TRNCOUNT, DECSTATUS, SELECTDATE, RoundOption, RoundDecPoint, MaturityDate, OthDivFeeRate, ReinvestmentPrice, SettleDate, SettleCurr}
            rowpBoEqtEvtDeclareTrnSelectStatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoEqtEvtDeclareTrnSelectStatusRow)
            Return rowpBoEqtEvtDeclareTrnSelectStatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoEqtEvtDeclareTrnSelectStatusRow
            Get
                Return CType(Me.Rows(index),pBoEqtEvtDeclareTrnSelectStatusRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoEqtEvtDeclareTrnSelectStatusDataTable = CType(MyBase.Clone,pBoEqtEvtDeclareTrnSelectStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoEqtEvtDeclareTrnSelectStatusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDECLAREID = MyBase.Columns("DECLAREID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            Me.columnDeclareDate = MyBase.Columns("DeclareDate")
            Me.columnExecuteDate = MyBase.Columns("ExecuteDate")
            Me.columnTBasis = MyBase.Columns("TBasis")
            Me.columnRIGHTSCODE = MyBase.Columns("RIGHTSCODE")
            Me.columnRIGHTSNAME = MyBase.Columns("RIGHTSNAME")
            Me.columnRIGHTSDESC = MyBase.Columns("RIGHTSDESC")
            Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnDivRate = MyBase.Columns("DivRate")
            Me.columnTEDivRate = MyBase.Columns("TEDivRate")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnMSTCOUNT = MyBase.Columns("MSTCOUNT")
            Me.columnTRNCOUNT = MyBase.Columns("TRNCOUNT")
            Me.columnDECSTATUS = MyBase.Columns("DECSTATUS")
            Me.columnSELECTDATE = MyBase.Columns("SELECTDATE")
            Me.columnRoundOption = MyBase.Columns("RoundOption")
            Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnOthDivFeeRate = MyBase.Columns("OthDivFeeRate")
            Me.columnReinvestmentPrice = MyBase.Columns("ReinvestmentPrice")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettleCurr = MyBase.Columns("SettleCurr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDECLAREID = New Global.System.Data.DataColumn("DECLAREID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECLAREID)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            Me.columnDeclareDate = New Global.System.Data.DataColumn("DeclareDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclareDate)
            Me.columnExecuteDate = New Global.System.Data.DataColumn("ExecuteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDate)
            Me.columnTBasis = New Global.System.Data.DataColumn("TBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBasis)
            Me.columnRIGHTSCODE = New Global.System.Data.DataColumn("RIGHTSCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIGHTSCODE)
            Me.columnRIGHTSNAME = New Global.System.Data.DataColumn("RIGHTSNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIGHTSNAME)
            Me.columnRIGHTSDESC = New Global.System.Data.DataColumn("RIGHTSDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIGHTSDESC)
            Me.columnExercisePrice = New Global.System.Data.DataColumn("ExercisePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnDivRate = New Global.System.Data.DataColumn("DivRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivRate)
            Me.columnTEDivRate = New Global.System.Data.DataColumn("TEDivRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEDivRate)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnMSTCOUNT = New Global.System.Data.DataColumn("MSTCOUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTCOUNT)
            Me.columnTRNCOUNT = New Global.System.Data.DataColumn("TRNCOUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRNCOUNT)
            Me.columnDECSTATUS = New Global.System.Data.DataColumn("DECSTATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECSTATUS)
            Me.columnSELECTDATE = New Global.System.Data.DataColumn("SELECTDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELECTDATE)
            Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundOption)
            Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundDecPoint)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnOthDivFeeRate = New Global.System.Data.DataColumn("OthDivFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDivFeeRate)
            Me.columnReinvestmentPrice = New Global.System.Data.DataColumn("ReinvestmentPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReinvestmentPrice)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettleCurr = New Global.System.Data.DataColumn("SettleCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurr)
            Me.columnDECLAREID.MaxLength = 20
            Me.columnqStockCode.MaxLength = 20
            Me.columnStockName.MaxLength = 50
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTrnDesc.MaxLength = 30
            Me.columnRIGHTSCODE.MaxLength = 15
            Me.columnRIGHTSNAME.MaxLength = 50
            Me.columnRIGHTSDESC.MaxLength = 50
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnDECSTATUS.MaxLength = 3
            Me.columnSettleCurr.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpBoEqtEvtDeclareTrnSelectStatusRow() As pBoEqtEvtDeclareTrnSelectStatusRow
            Return CType(Me.NewRow,pBoEqtEvtDeclareTrnSelectStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pBoEqtEvtDeclareTrnSelectStatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoEqtEvtDeclareTrnSelectStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanged(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanging(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleted(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleting(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProEqtBo = New DsProEqtBo()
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
            attribute2.FixedValue = "pBoEqtEvtDeclareTrnSelectStatusDataTable"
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
    Partial Public Class BoEqtEvtDeclareTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoEqtEvtDeclareTrnRow)
        
        Private columnqEvtDeclareID As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqTranMethod As Global.System.Data.DataColumn
        
        Private columnDeclareDate As Global.System.Data.DataColumn
        
        Private columnExecuteDate As Global.System.Data.DataColumn
        
        Private columnRatioType As Global.System.Data.DataColumn
        
        Private columnOldUnit1 As Global.System.Data.DataColumn
        
        Private columnOldUnit2 As Global.System.Data.DataColumn
        
        Private columnNewBonusUnit As Global.System.Data.DataColumn
        
        Private columnNewTotalUnit As Global.System.Data.DataColumn
        
        Private columnRightsCode As Global.System.Data.DataColumn
        
        Private columnRightsName As Global.System.Data.DataColumn
        
        Private columnRightsDesc As Global.System.Data.DataColumn
        
        Private columnExercisePrice As Global.System.Data.DataColumn
        
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnDivRate As Global.System.Data.DataColumn
        
        Private columnTEDivRate As Global.System.Data.DataColumn
        
        Private columnOthDivFeeRate As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnCustodianFeeCC As Global.System.Data.DataColumn
        
        Private columnCustodianCode As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnRoundOption As Global.System.Data.DataColumn
        
        Private columnRoundDecPoint As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnTBasis As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        Private columnReinvestmentPrice As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnSettleCurr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoEqtEvtDeclareTrn"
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
        Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEvtDeclareID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DeclareDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclareDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExecuteDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RatioTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatioType
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
