Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoDORDAVIOUnitPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOUnitPricingTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUnitPricingFlag = New Global.System.Data.DataColumn("UnitPricingFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPricingFlag)
            Me.columnqUPTID = New Global.System.Data.DataColumn("qUPTID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUPTID)
            Me.columnValDate = New Global.System.Data.DataColumn("ValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnSellPrice = New Global.System.Data.DataColumn("SellPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPrice)
            Me.columnValPrice = New Global.System.Data.DataColumn("ValPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPrice)
            Me.columnLastValPrice = New Global.System.Data.DataColumn("LastValPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValPrice)
            Me.columnTWRRPrice = New Global.System.Data.DataColumn("TWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTWRRPrice)
            Me.columnSecReturn = New Global.System.Data.DataColumn("SecReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecReturn)
            Me.columnTranPnL = New Global.System.Data.DataColumn("TranPnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPnL)
            Me.columnUnrealisedGains = New Global.System.Data.DataColumn("UnrealisedGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGains)
            Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New Global.System.Data.DataColumn("UnitsReInvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsBonus = New Global.System.Data.DataColumn("UnitsBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnNetCapital = New Global.System.Data.DataColumn("NetCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetCapital)
            Me.columnNetDistriEqual = New Global.System.Data.DataColumn("NetDistriEqual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetDistriEqual)
            Me.columnGAV = New Global.System.Data.DataColumn("GAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAV)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnEquityLoc = New Global.System.Data.DataColumn("EquityLoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityLoc)
            Me.columnEquityFor = New Global.System.Data.DataColumn("EquityFor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityFor)
            Me.columnBond = New Global.System.Data.DataColumn("Bond", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBond)
            Me.columnRepo = New Global.System.Data.DataColumn("Repo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepo)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnInvestDebtor = New Global.System.Data.DataColumn("InvestDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestDebtor)
            Me.columnInvestCreditor = New Global.System.Data.DataColumn("InvestCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestCreditor)
            Me.columnMngtDebtor = New Global.System.Data.DataColumn("MngtDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtDebtor)
            Me.columnMngtCreditor = New Global.System.Data.DataColumn("MngtCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtCreditor)
            Me.columnDivAccrual = New Global.System.Data.DataColumn("DivAccrual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivAccrual)
            Me.columnDivTaxRec = New Global.System.Data.DataColumn("DivTaxRec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivTaxRec)
            Me.columnOthDebtor = New Global.System.Data.DataColumn("OthDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDebtor)
            Me.columnOthCreditor = New Global.System.Data.DataColumn("OthCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCreditor)
            Me.columnProTax = New Global.System.Data.DataColumn("ProTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProTax)
            Me.columnProDistri = New Global.System.Data.DataColumn("ProDistri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDistri)
            Me.columnMngFeeBF = New Global.System.Data.DataColumn("MngFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeBF)
            Me.columnTrusteeFeeBF = New Global.System.Data.DataColumn("TrusteeFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeBF)
            Me.columnAuditorFeeBF = New Global.System.Data.DataColumn("AuditorFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeBF)
            Me.columnTaxAgentFeeBF = New Global.System.Data.DataColumn("TaxAgentFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAgentFeeBF)
            Me.columnCustodianFeeBF = New Global.System.Data.DataColumn("CustodianFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeBF)
            Me.columnBrokerageFeeBF = New Global.System.Data.DataColumn("BrokerageFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeBF)
            Me.columnMngRebateBF = New Global.System.Data.DataColumn("MngRebateBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebateBF)
            Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngRebate = New Global.System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebate)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnUnitsBonusRate = New Global.System.Data.DataColumn("UnitsBonusRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonusRate)
            Me.columnDistributionRate = New Global.System.Data.DataColumn("DistributionRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionRate)
            Me.columnIncomeDistributed = New Global.System.Data.DataColumn("IncomeDistributed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeDistributed)
            Me.columnDivEqualisation = New Global.System.Data.DataColumn("DivEqualisation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivEqualisation)
            Me.columnAISFee = New Global.System.Data.DataColumn("AISFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAISFee)
            Me.columnAIMFee = New Global.System.Data.DataColumn("AIMFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAIMFee)
            Me.columnOtherCost = New Global.System.Data.DataColumn("OtherCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherCost)
            Me.columnTaxableIncome = New Global.System.Data.DataColumn("TaxableIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableIncome)
            Me.columnTaxAllowExpenses = New Global.System.Data.DataColumn("TaxAllowExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAllowExpenses)
            Me.columnTaxPaid = New Global.System.Data.DataColumn("TaxPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxPaid)
            Me.columnTaxRefund = New Global.System.Data.DataColumn("TaxRefund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRefund)
            Me.columnUnitsDistributed = New Global.System.Data.DataColumn("UnitsDistributed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsDistributed)
            Me.columnTWRR = New Global.System.Data.DataColumn("TWRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTWRR)
            Me.columnMER = New Global.System.Data.DataColumn("MER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMER)
            Me.columnIncomeFundReturn = New Global.System.Data.DataColumn("IncomeFundReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeFundReturn)
            Me.columnUnitHolderAsset = New Global.System.Data.DataColumn("UnitHolderAsset", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitHolderAsset)
            Me.columnReserve = New Global.System.Data.DataColumn("Reserve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve)
            Me.columnCIS = New Global.System.Data.DataColumn("CIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIS)
            Me.columnForBank = New Global.System.Data.DataColumn("ForBank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForBank)
            Me.columnAuditor = New Global.System.Data.DataColumn("Auditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditor)
            Me.columnCustodian = New Global.System.Data.DataColumn("Custodian", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodian)
            Me.columnBrokerage = New Global.System.Data.DataColumn("Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerage)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnUnitsRedeem = New Global.System.Data.DataColumn("UnitsRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValDate, Me.columnqFundCode}, true))
            Me.columnUnitPricingFlag.AllowDBNull = false
            Me.columnqUPTID.MaxLength = 19
            Me.columnValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnBuyPrice.AllowDBNull = false
            Me.columnSellPrice.AllowDBNull = false
            Me.columnValPrice.AllowDBNull = false
            Me.columnLastValPrice.AllowDBNull = false
            Me.columnTWRRPrice.AllowDBNull = false
            Me.columnSecReturn.AllowDBNull = false
            Me.columnTranPnL.AllowDBNull = false
            Me.columnUnrealisedGains.AllowDBNull = false
            Me.columnTotalUnits.AllowDBNull = false
            Me.columnUnitsCreated.AllowDBNull = false
            Me.columnUnitsReInvest.AllowDBNull = false
            Me.columnUnitsBonus.AllowDBNull = false
            Me.columnNetCapital.AllowDBNull = false
            Me.columnNetDistriEqual.AllowDBNull = false
            Me.columnNAV.AllowDBNull = false
            Me.columnEquityLoc.AllowDBNull = false
            Me.columnEquityFor.AllowDBNull = false
            Me.columnBond.AllowDBNull = false
            Me.columnRepo.AllowDBNull = false
            Me.columnCash.AllowDBNull = false
            Me.columnInvestDebtor.AllowDBNull = false
            Me.columnInvestCreditor.AllowDBNull = false
            Me.columnMngtDebtor.AllowDBNull = false
            Me.columnMngtCreditor.AllowDBNull = false
            Me.columnDivAccrual.AllowDBNull = false
            Me.columnDivTaxRec.AllowDBNull = false
            Me.columnOthDebtor.AllowDBNull = false
            Me.columnOthCreditor.AllowDBNull = false
            Me.columnProTax.AllowDBNull = false
            Me.columnProDistri.AllowDBNull = false
            Me.columnMngFeeBF.AllowDBNull = false
            Me.columnTrusteeFeeBF.AllowDBNull = false
            Me.columnAuditorFeeBF.AllowDBNull = false
            Me.columnTaxAgentFeeBF.AllowDBNull = false
            Me.columnCustodianFeeBF.AllowDBNull = false
            Me.columnBrokerageFeeBF.AllowDBNull = false
            Me.columnMngRebateBF.AllowDBNull = false
            Me.columnMngFee.AllowDBNull = false
            Me.columnMngRebate.AllowDBNull = false
            Me.columnTrusteeFee.AllowDBNull = false
            Me.columnUnitsBonusRate.AllowDBNull = false
            Me.columnDistributionRate.AllowDBNull = false
            Me.columnIncomeDistributed.AllowDBNull = false
            Me.columnDivEqualisation.AllowDBNull = false
            Me.columnAISFee.AllowDBNull = false
            Me.columnAIMFee.AllowDBNull = false
            Me.columnOtherCost.AllowDBNull = false
            Me.columnTaxableIncome.AllowDBNull = false
            Me.columnTaxAllowExpenses.AllowDBNull = false
            Me.columnTaxPaid.AllowDBNull = false
            Me.columnTaxRefund.AllowDBNull = false
            Me.columnUnitsDistributed.AllowDBNull = false
            Me.columnTWRR.AllowDBNull = false
            Me.columnMER.AllowDBNull = false
            Me.columnIncomeFundReturn.AllowDBNull = false
            Me.columnUnitHolderAsset.AllowDBNull = false
            Me.columnReserve.AllowDBNull = false
            Me.columnCIS.AllowDBNull = false
            Me.columnForBank.AllowDBNull = false
            Me.columnAuditor.AllowDBNull = false
            Me.columnCustodian.AllowDBNull = false
            Me.columnBrokerage.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnUnitsRedeem.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoDORDAVIOUnitPricingTrnRow() As BoDORDAVIOUnitPricingTrnRow
            Return CType(Me.NewRow,BoDORDAVIOUnitPricingTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOUnitPricingTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOUnitPricingTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoDORDAVIOUnitPricingTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOUnitPricingTrnRowChanged(Me, New BoDORDAVIOUnitPricingTrnRowChangeEvent(CType(e.Row,BoDORDAVIOUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoDORDAVIOUnitPricingTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOUnitPricingTrnRowChanging(Me, New BoDORDAVIOUnitPricingTrnRowChangeEvent(CType(e.Row,BoDORDAVIOUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoDORDAVIOUnitPricingTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOUnitPricingTrnRowDeleted(Me, New BoDORDAVIOUnitPricingTrnRowChangeEvent(CType(e.Row,BoDORDAVIOUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoDORDAVIOUnitPricingTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOUnitPricingTrnRowDeleting(Me, New BoDORDAVIOUnitPricingTrnRowChangeEvent(CType(e.Row,BoDORDAVIOUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoDORDAVIOUnitPricingTrnRow(ByVal row As BoDORDAVIOUnitPricingTrnRow)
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
            attribute2.FixedValue = "BoDORDAVIOUnitPricingTrnDataTable"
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
    Partial Public Class sp_UnitPriceCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UnitPriceCheckRow)
        
        Private columnFund_Code As Global.System.Data.DataColumn
        
        Private columnFund_Name As Global.System.Data.DataColumn
        
        Private columnPrice_Value_Date As Global.System.Data.DataColumn
        
        Private columnLast_Price As Global.System.Data.DataColumn
        
        Private columnCurrent_Price As Global.System.Data.DataColumn
        
        Private columnPrice_Change As Global.System.Data.DataColumn
        
        Private _columnPrice_Change___ As Global.System.Data.DataColumn
        
        Private _columnMax_Price_Rise___ As Global.System.Data.DataColumn
        
        Private _columnMax_Price_Fall___ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UnitPriceCheck"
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
        Public ReadOnly Property Fund_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFund_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fund_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFund_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Price_Value_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice_Value_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Last_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Current_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Price_ChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice_Change
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _Price_Change___Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPrice_Change___
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _Max_Price_Rise___Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMax_Price_Rise___
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _Max_Price_Fall___Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnMax_Price_Fall___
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UnitPriceCheckRowChanging As sp_UnitPriceCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UnitPriceCheckRowChanged As sp_UnitPriceCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UnitPriceCheckRowDeleting As sp_UnitPriceCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UnitPriceCheckRowDeleted As sp_UnitPriceCheckRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
