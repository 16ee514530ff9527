Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class dsSDFRateRef
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpNorrotorXenosFAMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpNorrotorXenosFAMRow)
        
        Private columnFundCode As Global.System.Data.DataColumn
        
        Private columnSecurityCode As Global.System.Data.DataColumn
        
        Private columnSecurityName As Global.System.Data.DataColumn
        
        Private columnRefNo As Global.System.Data.DataColumn
        
        Private columnBalanceType As Global.System.Data.DataColumn
        
        Private columnBaseDate As Global.System.Data.DataColumn
        
        Private columnLocalCcy As Global.System.Data.DataColumn
        
        Private columnSettlementCcy As Global.System.Data.DataColumn
        
        Private columnLS As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnBookCostLC As Global.System.Data.DataColumn
        
        Private columnBookValueLC As Global.System.Data.DataColumn
        
        Private columnAccruedInterestPaidLC As Global.System.Data.DataColumn
        
        Private columnReceivableIncomeLC As Global.System.Data.DataColumn
        
        Private columnAccruedDays As Global.System.Data.DataColumn
        
        Private columnDaysforaYear As Global.System.Data.DataColumn
        
        Private columnCouponEligibleBalance As Global.System.Data.DataColumn
        
        Private columnMarketPriceLC As Global.System.Data.DataColumn
        
        Private columnMarketValueLC As Global.System.Data.DataColumn
        
        Private columnUnrealizedPLLC As Global.System.Data.DataColumn
        
        Private columnBaseCcy As Global.System.Data.DataColumn
        
        Private columnBookCostBC As Global.System.Data.DataColumn
        
        Private columnBookValueBC As Global.System.Data.DataColumn
        
        Private columnAccruedInterestPaidBC As Global.System.Data.DataColumn
        
        Private columnReceivableIncomeBC As Global.System.Data.DataColumn
        
        Private columnMarketPriceBC As Global.System.Data.DataColumn
        
        Private columnMarketValueBC As Global.System.Data.DataColumn
        
        Private columnUnrealizedPLBC As Global.System.Data.DataColumn
        
        Private columnUnrealizedForexPLBC As Global.System.Data.DataColumn
        
        Private columnBookValueExchangeRate As Global.System.Data.DataColumn
        
        Private columnMarketValueExchangeRate As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TmpNorrotorXenosFAMRowDeleting As TmpNorrotorXenosFAMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TmpNorrotorXenosFAMRowDeleted As TmpNorrotorXenosFAMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTmpNorrotorXenosFAMRow(ByVal row As TmpNorrotorXenosFAMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTmpNorrotorXenosFAMRow(ByVal FundCode As String, ByVal SecurityCode As String, ByVal SecurityName As String, ByVal RefNo As String, ByVal BalanceType As String, ByVal BaseDate As String, ByVal LocalCcy As String, ByVal SettlementCcy As String, ByVal LS As String, ByVal Position As String, ByVal BookCostLC As String, ByVal BookValueLC As String, ByVal AccruedInterestPaidLC As String, ByVal ReceivableIncomeLC As String, ByVal AccruedDays As String, ByVal DaysforaYear As String, ByVal CouponEligibleBalance As String, ByVal MarketPriceLC As String, ByVal MarketValueLC As String, ByVal UnrealizedPLLC As String, ByVal BaseCcy As String, ByVal BookCostBC As String, ByVal BookValueBC As String, ByVal AccruedInterestPaidBC As String, ByVal ReceivableIncomeBC As String, ByVal MarketPriceBC As String, ByVal MarketValueBC As String, ByVal UnrealizedPLBC As String, ByVal UnrealizedForexPLBC As String, ByVal BookValueExchangeRate As String, ByVal MarketValueExchangeRate As String) As TmpNorrotorXenosFAMRow
            Dim rowTmpNorrotorXenosFAMRow As TmpNorrotorXenosFAMRow = CType(Me.NewRow,TmpNorrotorXenosFAMRow)
            Dim columnValuesArray() As Object = New Object() {FundCode, SecurityCode, SecurityName, RefNo, BalanceType, BaseDate, LocalCcy, SettlementCcy, LS, Position, BookCostLC, BookValueLC, AccruedInterestPaidLC, ReceivableIncomeLC, AccruedDays, DaysforaYear, CouponEligibleBalance, MarketPriceLC, MarketValueLC, UnrealizedPLLC, BaseCcy, BookCostBC, BookValueBC, AccruedInterestPaidBC, ReceivableIncomeBC, MarketPriceBC, MarketValueBC, UnrealizedPLBC, UnrealizedForexPLBC, BookValueExchangeRate, MarketValueExchangeRate}
            rowTmpNorrotorXenosFAMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTmpNorrotorXenosFAMRow)
            Return rowTmpNorrotorXenosFAMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpNorrotorXenosFAMRow
            Get
                Return CType(Me.Rows(index),TmpNorrotorXenosFAMRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TmpNorrotorXenosFAMDataTable = CType(MyBase.Clone,TmpNorrotorXenosFAMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TmpNorrotorXenosFAMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFundCode = MyBase.Columns("FundCode")
            Me.columnSecurityCode = MyBase.Columns("SecurityCode")
            Me.columnSecurityName = MyBase.Columns("SecurityName")
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnBalanceType = MyBase.Columns("BalanceType")
            Me.columnBaseDate = MyBase.Columns("BaseDate")
            Me.columnLocalCcy = MyBase.Columns("LocalCcy")
            Me.columnSettlementCcy = MyBase.Columns("SettlementCcy")
            Me.columnLS = MyBase.Columns("LS")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnBookCostLC = MyBase.Columns("BookCostLC")
            Me.columnBookValueLC = MyBase.Columns("BookValueLC")
            Me.columnAccruedInterestPaidLC = MyBase.Columns("AccruedInterestPaidLC")
            Me.columnReceivableIncomeLC = MyBase.Columns("ReceivableIncomeLC")
            Me.columnAccruedDays = MyBase.Columns("AccruedDays")
            Me.columnDaysforaYear = MyBase.Columns("DaysforaYear")
            Me.columnCouponEligibleBalance = MyBase.Columns("CouponEligibleBalance")
            Me.columnMarketPriceLC = MyBase.Columns("MarketPriceLC")
            Me.columnMarketValueLC = MyBase.Columns("MarketValueLC")
            Me.columnUnrealizedPLLC = MyBase.Columns("UnrealizedPLLC")
            Me.columnBaseCcy = MyBase.Columns("BaseCcy")
            Me.columnBookCostBC = MyBase.Columns("BookCostBC")
            Me.columnBookValueBC = MyBase.Columns("BookValueBC")
            Me.columnAccruedInterestPaidBC = MyBase.Columns("AccruedInterestPaidBC")
            Me.columnReceivableIncomeBC = MyBase.Columns("ReceivableIncomeBC")
            Me.columnMarketPriceBC = MyBase.Columns("MarketPriceBC")
            Me.columnMarketValueBC = MyBase.Columns("MarketValueBC")
            Me.columnUnrealizedPLBC = MyBase.Columns("UnrealizedPLBC")
            Me.columnUnrealizedForexPLBC = MyBase.Columns("UnrealizedForexPLBC")
            Me.columnBookValueExchangeRate = MyBase.Columns("BookValueExchangeRate")
            Me.columnMarketValueExchangeRate = MyBase.Columns("MarketValueExchangeRate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCode)
            Me.columnSecurityCode = New Global.System.Data.DataColumn("SecurityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityCode)
            Me.columnSecurityName = New Global.System.Data.DataColumn("SecurityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityName)
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnBalanceType = New Global.System.Data.DataColumn("BalanceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceType)
            Me.columnBaseDate = New Global.System.Data.DataColumn("BaseDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseDate)
            Me.columnLocalCcy = New Global.System.Data.DataColumn("LocalCcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalCcy)
            Me.columnSettlementCcy = New Global.System.Data.DataColumn("SettlementCcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementCcy)
            Me.columnLS = New Global.System.Data.DataColumn("LS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnBookCostLC = New Global.System.Data.DataColumn("BookCostLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookCostLC)
            Me.columnBookValueLC = New Global.System.Data.DataColumn("BookValueLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValueLC)
            Me.columnAccruedInterestPaidLC = New Global.System.Data.DataColumn("AccruedInterestPaidLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterestPaidLC)
            Me.columnReceivableIncomeLC = New Global.System.Data.DataColumn("ReceivableIncomeLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivableIncomeLC)
            Me.columnAccruedDays = New Global.System.Data.DataColumn("AccruedDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedDays)
            Me.columnDaysforaYear = New Global.System.Data.DataColumn("DaysforaYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaysforaYear)
            Me.columnCouponEligibleBalance = New Global.System.Data.DataColumn("CouponEligibleBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponEligibleBalance)
            Me.columnMarketPriceLC = New Global.System.Data.DataColumn("MarketPriceLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketPriceLC)
            Me.columnMarketValueLC = New Global.System.Data.DataColumn("MarketValueLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueLC)
            Me.columnUnrealizedPLLC = New Global.System.Data.DataColumn("UnrealizedPLLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealizedPLLC)
            Me.columnBaseCcy = New Global.System.Data.DataColumn("BaseCcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCcy)
            Me.columnBookCostBC = New Global.System.Data.DataColumn("BookCostBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookCostBC)
            Me.columnBookValueBC = New Global.System.Data.DataColumn("BookValueBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValueBC)
            Me.columnAccruedInterestPaidBC = New Global.System.Data.DataColumn("AccruedInterestPaidBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterestPaidBC)
            Me.columnReceivableIncomeBC = New Global.System.Data.DataColumn("ReceivableIncomeBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivableIncomeBC)
            Me.columnMarketPriceBC = New Global.System.Data.DataColumn("MarketPriceBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketPriceBC)
            Me.columnMarketValueBC = New Global.System.Data.DataColumn("MarketValueBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueBC)
            Me.columnUnrealizedPLBC = New Global.System.Data.DataColumn("UnrealizedPLBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealizedPLBC)
            Me.columnUnrealizedForexPLBC = New Global.System.Data.DataColumn("UnrealizedForexPLBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealizedForexPLBC)
            Me.columnBookValueExchangeRate = New Global.System.Data.DataColumn("BookValueExchangeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValueExchangeRate)
            Me.columnMarketValueExchangeRate = New Global.System.Data.DataColumn("MarketValueExchangeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueExchangeRate)
            Me.columnFundCode.MaxLength = 50
            Me.columnSecurityCode.MaxLength = 50
            Me.columnSecurityName.MaxLength = 150
            Me.columnRefNo.MaxLength = 50
            Me.columnBalanceType.MaxLength = 50
            Me.columnBaseDate.MaxLength = 50
            Me.columnLocalCcy.MaxLength = 50
            Me.columnSettlementCcy.MaxLength = 50
            Me.columnLS.MaxLength = 50
            Me.columnPosition.MaxLength = 50
            Me.columnBookCostLC.MaxLength = 50
            Me.columnBookValueLC.MaxLength = 50
            Me.columnAccruedInterestPaidLC.MaxLength = 50
            Me.columnReceivableIncomeLC.MaxLength = 50
            Me.columnAccruedDays.MaxLength = 50
            Me.columnDaysforaYear.MaxLength = 50
            Me.columnCouponEligibleBalance.MaxLength = 50
            Me.columnMarketPriceLC.MaxLength = 50
            Me.columnMarketValueLC.MaxLength = 50
            Me.columnUnrealizedPLLC.MaxLength = 50
            Me.columnBaseCcy.MaxLength = 50
            Me.columnBookCostBC.MaxLength = 50
            Me.columnBookValueBC.MaxLength = 50
            Me.columnAccruedInterestPaidBC.MaxLength = 50
            Me.columnReceivableIncomeBC.MaxLength = 50
            Me.columnMarketPriceBC.MaxLength = 50
            Me.columnMarketValueBC.MaxLength = 50
            Me.columnUnrealizedPLBC.MaxLength = 50
            Me.columnUnrealizedForexPLBC.MaxLength = 50
            Me.columnBookValueExchangeRate.MaxLength = 50
            Me.columnMarketValueExchangeRate.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTmpNorrotorXenosFAMRow() As TmpNorrotorXenosFAMRow
            Return CType(Me.NewRow,TmpNorrotorXenosFAMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TmpNorrotorXenosFAMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TmpNorrotorXenosFAMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TmpNorrotorXenosFAMRowChangedEvent) Is Nothing) Then
                RaiseEvent TmpNorrotorXenosFAMRowChanged(Me, New TmpNorrotorXenosFAMRowChangeEvent(CType(e.Row,TmpNorrotorXenosFAMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TmpNorrotorXenosFAMRowChangingEvent) Is Nothing) Then
                RaiseEvent TmpNorrotorXenosFAMRowChanging(Me, New TmpNorrotorXenosFAMRowChangeEvent(CType(e.Row,TmpNorrotorXenosFAMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TmpNorrotorXenosFAMRowDeletedEvent) Is Nothing) Then
                RaiseEvent TmpNorrotorXenosFAMRowDeleted(Me, New TmpNorrotorXenosFAMRowChangeEvent(CType(e.Row,TmpNorrotorXenosFAMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TmpNorrotorXenosFAMRowDeletingEvent) Is Nothing) Then
                RaiseEvent TmpNorrotorXenosFAMRowDeleting(Me, New TmpNorrotorXenosFAMRowChangeEvent(CType(e.Row,TmpNorrotorXenosFAMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTmpNorrotorXenosFAMRow(ByVal row As TmpNorrotorXenosFAMRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "TmpNorrotorXenosFAMDataTable"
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
    Partial Public Class TmpNorrotorNcmMovementDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpNorrotorNcmMovementRow)
        
        Private columnBankCode As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Private columnBankAccountNo As Global.System.Data.DataColumn
        
        Private columnBankAccountName As Global.System.Data.DataColumn
        
        Private columnFundCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnSecurityCurrencyCode As Global.System.Data.DataColumn
        
        Private columnSecurityName As Global.System.Data.DataColumn
        
        Private columnAlternateSecurity As Global.System.Data.DataColumn
        
        Private columnReferenceNo As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TmpNorrotorNcmMovement"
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
        Public ReadOnly Property BankCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankAccountNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccountNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankAccountNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccountName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SecurityCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SecurityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AlternateSecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlternateSecurity
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
