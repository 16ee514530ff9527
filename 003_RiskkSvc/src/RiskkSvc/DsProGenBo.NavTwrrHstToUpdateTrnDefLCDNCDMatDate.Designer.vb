Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoDORDAVIONavTwrrHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIONavTwrrHstRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnLastValueDate As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnAccMV As Global.System.Data.DataColumn
        
        Private columnCapital As Global.System.Data.DataColumn
        
        Private columnIncomeWDL As Global.System.Data.DataColumn
        
        Private columnLVNAV As Global.System.Data.DataColumn
        
        Private columnLVCapital As Global.System.Data.DataColumn
        
        Private columnTWRR As Global.System.Data.DataColumn
        
        Private columnNetTWRR As Global.System.Data.DataColumn
        
        Private columnTWRRPrice As Global.System.Data.DataColumn
        
        Private columnExpenses As Global.System.Data.DataColumn
        
        Private columnImpExp As Global.System.Data.DataColumn
        
        Private columnEAV As Global.System.Data.DataColumn
        
        Private columnEVG As Global.System.Data.DataColumn
        
        Private columnEAVLst As Global.System.Data.DataColumn
        
        Private columnEAVTWRRPrice As Global.System.Data.DataColumn
        
        Private columnBAV As Global.System.Data.DataColumn
        
        Private columnBVG As Global.System.Data.DataColumn
        
        Private columnBAVLst As Global.System.Data.DataColumn
        
        Private columnBAVTWRRPrice As Global.System.Data.DataColumn
        
        Private columnCAV As Global.System.Data.DataColumn
        
        Private columnCVG As Global.System.Data.DataColumn
        
        Private columnCAVLst As Global.System.Data.DataColumn
        
        Private columnCAVTWRRPrice As Global.System.Data.DataColumn
        
        Private columnDAV As Global.System.Data.DataColumn
        
        Private columnDVG As Global.System.Data.DataColumn
        
        Private columnDAVLst As Global.System.Data.DataColumn
        
        Private columnDAVTWRRPrice As Global.System.Data.DataColumn
        
        Private columnNetTWRRPrice As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoDORDAVIONavTwrrHstRow
            Get
                Return CType(Me.Rows(index),BoDORDAVIONavTwrrHstRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIONavTwrrHstRowChanging As BoDORDAVIONavTwrrHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIONavTwrrHstRowChanged As BoDORDAVIONavTwrrHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIONavTwrrHstRowDeleting As BoDORDAVIONavTwrrHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIONavTwrrHstRowDeleted As BoDORDAVIONavTwrrHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoDORDAVIONavTwrrHstRow(ByVal row As BoDORDAVIONavTwrrHstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoDORDAVIONavTwrrHstRow( _
                    ByVal qFundCode As String,  _
                    ByVal ValueDate As Date,  _
                    ByVal LastValueDate As Date,  _
                    ByVal NAV As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal AccMV As Decimal,  _
                    ByVal Capital As Decimal,  _
                    ByVal IncomeWDL As Decimal,  _
                    ByVal LVNAV As Decimal,  _
                    ByVal LVCapital As Decimal,  _
                    ByVal TWRR As Double,  _
                    ByVal NetTWRR As Double,  _
                    ByVal TWRRPrice As Double,  _
                    ByVal Expenses As Decimal,  _
                    ByVal ImpExp As Decimal,  _
                    ByVal EAV As Decimal,  _
                    ByVal EVG As Decimal,  _
                    ByVal EAVLst As Decimal,  _
                    ByVal EAVTWRRPrice As Double,  _
                    ByVal BAV As Decimal,  _
                    ByVal BVG As Decimal,  _
                    ByVal BAVLst As Decimal,  _
                    ByVal BAVTWRRPrice As Double,  _
                    ByVal CAV As Decimal,  _
                    ByVal CVG As Decimal,  _
                    ByVal CAVLst As Decimal,  _
                    ByVal CAVTWRRPrice As Double,  _
                    ByVal DAV As Decimal,  _
                    ByVal DVG As Decimal,  _
                    ByVal DAVLst As Decimal,  _
                    ByVal DAVTWRRPrice As Double,  _
                    ByVal NetTWRRPrice As Double,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As BoDORDAVIONavTwrrHstRow
            Dim rowBoDORDAVIONavTwrrHstRow As BoDORDAVIONavTwrrHstRow = CType(Me.NewRow,BoDORDAVIONavTwrrHstRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, ValueDate, LastValueDate, NAV, Cost, AccMV, Capital, IncomeWDL, LVNAV, LVCapital, TWRR, NetTWRR, TWRRPrice, Expenses, ImpExp, EAV, EVG, EAVLst, EAVTWRRPrice, BAV, BVG, BAVLst, BAVTWRRPrice, CAV, CVG, CAVLst, CAVTWRRPrice, DAV, DVG, DAVLst, DAVTWRRPrice, NetTWRRPrice, KeyInDate, KeyInBy}
            rowBoDORDAVIONavTwrrHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoDORDAVIONavTwrrHstRow)
            Return rowBoDORDAVIONavTwrrHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqFundCodeValueDate(ByVal qFundCode As String, ByVal ValueDate As Date) As BoDORDAVIONavTwrrHstRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, ValueDate}),BoDORDAVIONavTwrrHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIONavTwrrHstDataTable = CType(MyBase.Clone,BoDORDAVIONavTwrrHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIONavTwrrHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnLastValueDate = MyBase.Columns("LastValueDate")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnAccMV = MyBase.Columns("AccMV")
            Me.columnCapital = MyBase.Columns("Capital")
            Me.columnIncomeWDL = MyBase.Columns("IncomeWDL")
            Me.columnLVNAV = MyBase.Columns("LVNAV")
            Me.columnLVCapital = MyBase.Columns("LVCapital")
            Me.columnTWRR = MyBase.Columns("TWRR")
            Me.columnNetTWRR = MyBase.Columns("NetTWRR")
            Me.columnTWRRPrice = MyBase.Columns("TWRRPrice")
            Me.columnExpenses = MyBase.Columns("Expenses")
            Me.columnImpExp = MyBase.Columns("ImpExp")
            Me.columnEAV = MyBase.Columns("EAV")
            Me.columnEVG = MyBase.Columns("EVG")
            Me.columnEAVLst = MyBase.Columns("EAVLst")
            Me.columnEAVTWRRPrice = MyBase.Columns("EAVTWRRPrice")
            Me.columnBAV = MyBase.Columns("BAV")
            Me.columnBVG = MyBase.Columns("BVG")
            Me.columnBAVLst = MyBase.Columns("BAVLst")
            Me.columnBAVTWRRPrice = MyBase.Columns("BAVTWRRPrice")
            Me.columnCAV = MyBase.Columns("CAV")
            Me.columnCVG = MyBase.Columns("CVG")
            Me.columnCAVLst = MyBase.Columns("CAVLst")
            Me.columnCAVTWRRPrice = MyBase.Columns("CAVTWRRPrice")
            Me.columnDAV = MyBase.Columns("DAV")
            Me.columnDVG = MyBase.Columns("DVG")
            Me.columnDAVLst = MyBase.Columns("DAVLst")
            Me.columnDAVTWRRPrice = MyBase.Columns("DAVTWRRPrice")
            Me.columnNetTWRRPrice = MyBase.Columns("NetTWRRPrice")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnLastValueDate = New Global.System.Data.DataColumn("LastValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValueDate)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnAccMV = New Global.System.Data.DataColumn("AccMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccMV)
            Me.columnCapital = New Global.System.Data.DataColumn("Capital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapital)
            Me.columnIncomeWDL = New Global.System.Data.DataColumn("IncomeWDL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeWDL)
            Me.columnLVNAV = New Global.System.Data.DataColumn("LVNAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLVNAV)
            Me.columnLVCapital = New Global.System.Data.DataColumn("LVCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLVCapital)
            Me.columnTWRR = New Global.System.Data.DataColumn("TWRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTWRR)
            Me.columnNetTWRR = New Global.System.Data.DataColumn("NetTWRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetTWRR)
            Me.columnTWRRPrice = New Global.System.Data.DataColumn("TWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTWRRPrice)
            Me.columnExpenses = New Global.System.Data.DataColumn("Expenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenses)
            Me.columnImpExp = New Global.System.Data.DataColumn("ImpExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpExp)
            Me.columnEAV = New Global.System.Data.DataColumn("EAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEAV)
            Me.columnEVG = New Global.System.Data.DataColumn("EVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVG)
            Me.columnEAVLst = New Global.System.Data.DataColumn("EAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEAVLst)
            Me.columnEAVTWRRPrice = New Global.System.Data.DataColumn("EAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEAVTWRRPrice)
            Me.columnBAV = New Global.System.Data.DataColumn("BAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAV)
            Me.columnBVG = New Global.System.Data.DataColumn("BVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBVG)
            Me.columnBAVLst = New Global.System.Data.DataColumn("BAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAVLst)
            Me.columnBAVTWRRPrice = New Global.System.Data.DataColumn("BAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAVTWRRPrice)
            Me.columnCAV = New Global.System.Data.DataColumn("CAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAV)
            Me.columnCVG = New Global.System.Data.DataColumn("CVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVG)
            Me.columnCAVLst = New Global.System.Data.DataColumn("CAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAVLst)
            Me.columnCAVTWRRPrice = New Global.System.Data.DataColumn("CAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAVTWRRPrice)
            Me.columnDAV = New Global.System.Data.DataColumn("DAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAV)
            Me.columnDVG = New Global.System.Data.DataColumn("DVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVG)
            Me.columnDAVLst = New Global.System.Data.DataColumn("DAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAVLst)
            Me.columnDAVTWRRPrice = New Global.System.Data.DataColumn("DAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAVTWRRPrice)
            Me.columnNetTWRRPrice = New Global.System.Data.DataColumn("NetTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetTWRRPrice)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnValueDate}, true))
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnValueDate.AllowDBNull = false
            Me.columnLastValueDate.AllowDBNull = false
            Me.columnNAV.AllowDBNull = false
            Me.columnCost.AllowDBNull = false
            Me.columnAccMV.AllowDBNull = false
            Me.columnCapital.AllowDBNull = false
            Me.columnIncomeWDL.AllowDBNull = false
            Me.columnLVNAV.AllowDBNull = false
            Me.columnLVCapital.AllowDBNull = false
            Me.columnTWRR.AllowDBNull = false
            Me.columnNetTWRR.AllowDBNull = false
            Me.columnTWRRPrice.AllowDBNull = false
            Me.columnExpenses.AllowDBNull = false
            Me.columnImpExp.AllowDBNull = false
            Me.columnEAV.AllowDBNull = false
            Me.columnEVG.AllowDBNull = false
            Me.columnEAVLst.AllowDBNull = false
            Me.columnEAVTWRRPrice.AllowDBNull = false
            Me.columnBAV.AllowDBNull = false
            Me.columnBVG.AllowDBNull = false
            Me.columnBAVLst.AllowDBNull = false
            Me.columnBAVTWRRPrice.AllowDBNull = false
            Me.columnCAV.AllowDBNull = false
            Me.columnCVG.AllowDBNull = false
            Me.columnCAVLst.AllowDBNull = false
            Me.columnCAVTWRRPrice.AllowDBNull = false
            Me.columnDAV.AllowDBNull = false
            Me.columnDVG.AllowDBNull = false
            Me.columnDAVLst.AllowDBNull = false
            Me.columnDAVTWRRPrice.AllowDBNull = false
            Me.columnNetTWRRPrice.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoDORDAVIONavTwrrHstRow() As BoDORDAVIONavTwrrHstRow
            Return CType(Me.NewRow,BoDORDAVIONavTwrrHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIONavTwrrHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIONavTwrrHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BoDORDAVIONavTwrrHstRowChanged(Me, New BoDORDAVIONavTwrrHstRowChangeEvent(CType(e.Row,BoDORDAVIONavTwrrHstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BoDORDAVIONavTwrrHstRowChanging(Me, New BoDORDAVIONavTwrrHstRowChangeEvent(CType(e.Row,BoDORDAVIONavTwrrHstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BoDORDAVIONavTwrrHstRowDeleted(Me, New BoDORDAVIONavTwrrHstRowChangeEvent(CType(e.Row,BoDORDAVIONavTwrrHstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BoDORDAVIONavTwrrHstRowDeleting(Me, New BoDORDAVIONavTwrrHstRowChangeEvent(CType(e.Row,BoDORDAVIONavTwrrHstRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoDORDAVIONavTwrrHstRow(ByVal row As BoDORDAVIONavTwrrHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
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
            attribute2.FixedValue = "BoDORDAVIONavTwrrHstDataTable"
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
    Partial Public Class spUpdateTrnDefLCDNCDMatDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUpdateTrnDefLCDNCDMatDateRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spUpdateTrnDefLCDNCDMatDateRowChanging As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spUpdateTrnDefLCDNCDMatDateRowChanged As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spUpdateTrnDefLCDNCDMatDateRowDeleting As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spUpdateTrnDefLCDNCDMatDateRowDeleted As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
