Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAUPricingInputTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingInputTrnRow)
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnUnitsCreated As Global.System.Data.DataColumn
        
        Private columnUnitsReInvest As Global.System.Data.DataColumn
        
        Private columnUnitsRedeem As Global.System.Data.DataColumn
        
        Private columnUnitsBonus As Global.System.Data.DataColumn
        
        Private columnFlagUnitBonus As Global.System.Data.DataColumn
        
        Private columnFlagUnitOnly As Global.System.Data.DataColumn
        
        Private columnFlagRedeemUnitOnly As Global.System.Data.DataColumn
        
        Private columnDollarCreated As Global.System.Data.DataColumn
        
        Private columnDollarReinvest As Global.System.Data.DataColumn
        
        Private columnDollarRedeem As Global.System.Data.DataColumn
        
        Private columnDollarBonus As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnEqualCreditAmt As Global.System.Data.DataColumn
        
        Private columnEqualCreditUnit As Global.System.Data.DataColumn
        
        Private columnContRedeemAmt As Global.System.Data.DataColumn
        
        Private columnContRedeemUnit As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnRowChanging As BoAAAUPricingInputTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnRowChanged As BoAAAUPricingInputTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnRowDeleting As BoAAAUPricingInputTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnRowDeleted As BoAAAUPricingInputTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoAAAUPricingInputTrnRow(ByVal row As BoAAAUPricingInputTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoAAAUPricingInputTrnRow(ByVal qValDate As Date, ByVal qFundCode As String, ByVal UnitsCreated As Decimal, ByVal UnitsReInvest As Decimal, ByVal UnitsRedeem As Decimal, ByVal UnitsBonus As Decimal, ByVal FlagUnitBonus As Boolean, ByVal FlagUnitOnly As Boolean, ByVal FlagRedeemUnitOnly As Boolean, ByVal DollarCreated As Decimal, ByVal DollarReinvest As Decimal, ByVal DollarRedeem As Decimal, ByVal DollarBonus As Decimal, ByVal SettleDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal EqualCreditAmt As Decimal, ByVal EqualCreditUnit As Decimal, ByVal ContRedeemAmt As Decimal, ByVal ContRedeemUnit As Decimal) As BoAAAUPricingInputTrnRow
            Dim rowBoAAAUPricingInputTrnRow As BoAAAUPricingInputTrnRow = CType(Me.NewRow,BoAAAUPricingInputTrnRow)
            Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, FlagUnitBonus, FlagUnitOnly, FlagRedeemUnitOnly, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, SettleDate, KeyInDate, KeyInBy, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit}
            rowBoAAAUPricingInputTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAUPricingInputTrnRow)
            Return rowBoAAAUPricingInputTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqValDateqFundCodeSettleDate(ByVal qValDate As Date, ByVal qFundCode As String, ByVal SettleDate As Date) As BoAAAUPricingInputTrnRow
            Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode, SettleDate}),BoAAAUPricingInputTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAAUPricingInputTrnDataTable = CType(MyBase.Clone,BoAAAUPricingInputTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAAUPricingInputTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
            Me.columnUnitsReInvest = MyBase.Columns("UnitsReInvest")
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
            Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
            Me.columnFlagUnitBonus = MyBase.Columns("FlagUnitBonus")
            Me.columnFlagUnitOnly = MyBase.Columns("FlagUnitOnly")
            Me.columnFlagRedeemUnitOnly = MyBase.Columns("FlagRedeemUnitOnly")
            Me.columnDollarCreated = MyBase.Columns("DollarCreated")
            Me.columnDollarReinvest = MyBase.Columns("DollarReinvest")
            Me.columnDollarRedeem = MyBase.Columns("DollarRedeem")
            Me.columnDollarBonus = MyBase.Columns("DollarBonus")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnEqualCreditAmt = MyBase.Columns("EqualCreditAmt")
            Me.columnEqualCreditUnit = MyBase.Columns("EqualCreditUnit")
            Me.columnContRedeemAmt = MyBase.Columns("ContRedeemAmt")
            Me.columnContRedeemUnit = MyBase.Columns("ContRedeemUnit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New Global.System.Data.DataColumn("UnitsReInvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsRedeem = New Global.System.Data.DataColumn("UnitsRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.columnUnitsBonus = New Global.System.Data.DataColumn("UnitsBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnFlagUnitBonus = New Global.System.Data.DataColumn("FlagUnitBonus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagUnitBonus)
            Me.columnFlagUnitOnly = New Global.System.Data.DataColumn("FlagUnitOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagUnitOnly)
            Me.columnFlagRedeemUnitOnly = New Global.System.Data.DataColumn("FlagRedeemUnitOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagRedeemUnitOnly)
            Me.columnDollarCreated = New Global.System.Data.DataColumn("DollarCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarCreated)
            Me.columnDollarReinvest = New Global.System.Data.DataColumn("DollarReinvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarReinvest)
            Me.columnDollarRedeem = New Global.System.Data.DataColumn("DollarRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarRedeem)
            Me.columnDollarBonus = New Global.System.Data.DataColumn("DollarBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarBonus)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnEqualCreditAmt = New Global.System.Data.DataColumn("EqualCreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditAmt)
            Me.columnEqualCreditUnit = New Global.System.Data.DataColumn("EqualCreditUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditUnit)
            Me.columnContRedeemAmt = New Global.System.Data.DataColumn("ContRedeemAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemAmt)
            Me.columnContRedeemUnit = New Global.System.Data.DataColumn("ContRedeemUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemUnit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqValDate, Me.columnqFundCode, Me.columnSettleDate}, true))
            Me.columnqValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 18
            Me.columnUnitsCreated.AllowDBNull = false
            Me.columnUnitsReInvest.AllowDBNull = false
            Me.columnUnitsRedeem.AllowDBNull = false
            Me.columnUnitsBonus.AllowDBNull = false
            Me.columnFlagUnitBonus.AllowDBNull = false
            Me.columnFlagUnitOnly.AllowDBNull = false
            Me.columnFlagRedeemUnitOnly.AllowDBNull = false
            Me.columnDollarCreated.AllowDBNull = false
            Me.columnDollarReinvest.AllowDBNull = false
            Me.columnDollarRedeem.AllowDBNull = false
            Me.columnDollarBonus.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnEqualCreditAmt.AllowDBNull = false
            Me.columnEqualCreditUnit.AllowDBNull = false
            Me.columnContRedeemAmt.AllowDBNull = false
            Me.columnContRedeemUnit.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoAAAUPricingInputTrnRow() As BoAAAUPricingInputTrnRow
            Return CType(Me.NewRow,BoAAAUPricingInputTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAAUPricingInputTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAAUPricingInputTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAUPricingInputTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingInputTrnRowChanged(Me, New BoAAAUPricingInputTrnRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAUPricingInputTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingInputTrnRowChanging(Me, New BoAAAUPricingInputTrnRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAUPricingInputTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingInputTrnRowDeleted(Me, New BoAAAUPricingInputTrnRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAUPricingInputTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingInputTrnRowDeleting(Me, New BoAAAUPricingInputTrnRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoAAAUPricingInputTrnRow(ByVal row As BoAAAUPricingInputTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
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
            attribute2.FixedValue = "BoAAAUPricingInputTrnDataTable"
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
    Partial Public Class BoAAAUPricingInputTrnLimitDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingInputTrnLimitRow)
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnUnitsCreated As Global.System.Data.DataColumn
        
        Private columnUnitsReinvest As Global.System.Data.DataColumn
        
        Private columnUnitsRedeem As Global.System.Data.DataColumn
        
        Private columnUnitsBonus As Global.System.Data.DataColumn
        
        Private columnFlagUnitBonus As Global.System.Data.DataColumn
        
        Private columnFlagUnitOnly As Global.System.Data.DataColumn
        
        Private columnFlagRedeemUnitOnly As Global.System.Data.DataColumn
        
        Private columnDollarCreated As Global.System.Data.DataColumn
        
        Private columnDollarReinvest As Global.System.Data.DataColumn
        
        Private columnDollarRedeem As Global.System.Data.DataColumn
        
        Private columnDollarBonus As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnEqualCreditAmt As Global.System.Data.DataColumn
        
        Private columnEqualCreditUnit As Global.System.Data.DataColumn
        
        Private columnContRedeemAmt As Global.System.Data.DataColumn
        
        Private columnContRedeemUnit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAAUPricingInputTrnLimit"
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
        Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqValDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitsCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitsReinvestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsReinvest
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
