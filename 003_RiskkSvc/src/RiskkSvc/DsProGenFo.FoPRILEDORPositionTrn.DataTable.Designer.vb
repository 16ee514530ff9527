Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoPRILEDORPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoPRILEDORPositionTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Block_QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Block_GrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_GrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Block_CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Commission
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
        Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationGrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationGrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AllocationCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllocationCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MatchStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BrokerRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidatedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedBy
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoPRILEDORPositionTrnRow
            Get
                Return CType(Me.Rows(index),FoPRILEDORPositionTrnRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoPRILEDORPositionTrnRow(ByVal row As FoPRILEDORPositionTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoPRILEDORPositionTrnRow( _
                    ByVal qCTMID As String,  _
                    ByVal qBlockID As String,  _
                    ByVal qAllocationID As String,  _
                    ByVal BrokerBIC As String,  _
                    ByVal ClientBIC As String,  _
                    ByVal qProductType As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal qStockCode As String,  _
                    ByVal DealPrice As Double,  _
                    ByVal SettleDate As Date,  _
                    ByVal SettCurrency As String,  _
                    ByVal Block_Quantity As Decimal,  _
                    ByVal Block_GrossProceed As Decimal,  _
                    ByVal Block_Commission As Decimal,  _
                    ByVal qFundCode As String,  _
                    ByVal AllocationQuantity As Decimal,  _
                    ByVal AllocationGrossProceed As Decimal,  _
                    ByVal AllocationNetProceed As Decimal,  _
                    ByVal AllocationCommission As Decimal,  _
                    ByVal ClearingFee As Decimal,  _
                    ByVal StampDuty As Decimal,  _
                    ByVal GST As Decimal,  _
                    ByVal AccInt As Decimal,  _
                    ByVal OtherFee As Decimal,  _
                    ByVal MatchStatus As String,  _
                    ByVal Source As String,  _
                    ByVal Remarks As String,  _
                    ByVal BrokerRefNo As String,  _
                    ByVal Cycle As Integer,  _
                    ByVal Validated As Boolean,  _
                    ByVal ValidatedDate As Date,  _
                    ByVal ValidatedBy As String) As FoPRILEDORPositionTrnRow
            Dim rowFoPRILEDORPositionTrnRow As FoPRILEDORPositionTrnRow = CType(Me.NewRow,FoPRILEDORPositionTrnRow)
            Dim columnValuesArray() As Object = New Object() {qCTMID, qBlockID, qAllocationID, BrokerBIC, ClientBIC, qProductType, qTrnCode, TradeDate, qStockCode, DealPrice, SettleDate, SettCurrency, Block_Quantity, Block_GrossProceed, Block_Commission, qFundCode, AllocationQuantity, AllocationGrossProceed, AllocationNetProceed, AllocationCommission, ClearingFee, StampDuty, GST, AccInt, OtherFee, MatchStatus, Source, Remarks, BrokerRefNo, Cycle, Validated, ValidatedDate, ValidatedBy}
            rowFoPRILEDORPositionTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoPRILEDORPositionTrnRow)
            Return rowFoPRILEDORPositionTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqCTMID(ByVal qCTMID As String) As FoPRILEDORPositionTrnRow
            Return CType(Me.Rows.Find(New Object() {qCTMID}),FoPRILEDORPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoPRILEDORPositionTrnDataTable = CType(MyBase.Clone,FoPRILEDORPositionTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoPRILEDORPositionTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCTMID = MyBase.Columns("qCTMID")
            Me.columnqBlockID = MyBase.Columns("qBlockID")
            Me.columnqAllocationID = MyBase.Columns("qAllocationID")
            Me.columnBrokerBIC = MyBase.Columns("BrokerBIC")
            Me.columnClientBIC = MyBase.Columns("ClientBIC")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnDealPrice = MyBase.Columns("DealPrice")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnBlock_Quantity = MyBase.Columns("Block_Quantity")
            Me.columnBlock_GrossProceed = MyBase.Columns("Block_GrossProceed")
            Me.columnBlock_Commission = MyBase.Columns("Block_Commission")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnAllocationQuantity = MyBase.Columns("AllocationQuantity")
            Me.columnAllocationGrossProceed = MyBase.Columns("AllocationGrossProceed")
            Me.columnAllocationNetProceed = MyBase.Columns("AllocationNetProceed")
            Me.columnAllocationCommission = MyBase.Columns("AllocationCommission")
            Me.columnClearingFee = MyBase.Columns("ClearingFee")
            Me.columnStampDuty = MyBase.Columns("StampDuty")
            Me.columnGST = MyBase.Columns("GST")
            Me.columnAccInt = MyBase.Columns("AccInt")
            Me.columnOtherFee = MyBase.Columns("OtherFee")
            Me.columnMatchStatus = MyBase.Columns("MatchStatus")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnBrokerRefNo = MyBase.Columns("BrokerRefNo")
            Me.columnCycle = MyBase.Columns("Cycle")
            Me.columnValidated = MyBase.Columns("Validated")
            Me.columnValidatedDate = MyBase.Columns("ValidatedDate")
            Me.columnValidatedBy = MyBase.Columns("ValidatedBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCTMID = New Global.System.Data.DataColumn("qCTMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCTMID)
            Me.columnqBlockID = New Global.System.Data.DataColumn("qBlockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBlockID)
            Me.columnqAllocationID = New Global.System.Data.DataColumn("qAllocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAllocationID)
            Me.columnBrokerBIC = New Global.System.Data.DataColumn("BrokerBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerBIC)
            Me.columnClientBIC = New Global.System.Data.DataColumn("ClientBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientBIC)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnDealPrice = New Global.System.Data.DataColumn("DealPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealPrice)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnBlock_Quantity = New Global.System.Data.DataColumn("Block_Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Quantity)
            Me.columnBlock_GrossProceed = New Global.System.Data.DataColumn("Block_GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_GrossProceed)
            Me.columnBlock_Commission = New Global.System.Data.DataColumn("Block_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Commission)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAllocationQuantity = New Global.System.Data.DataColumn("AllocationQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationQuantity)
            Me.columnAllocationGrossProceed = New Global.System.Data.DataColumn("AllocationGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationGrossProceed)
            Me.columnAllocationNetProceed = New Global.System.Data.DataColumn("AllocationNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationNetProceed)
            Me.columnAllocationCommission = New Global.System.Data.DataColumn("AllocationCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationCommission)
            Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnGST = New Global.System.Data.DataColumn("GST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST)
            Me.columnAccInt = New Global.System.Data.DataColumn("AccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccInt)
            Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnMatchStatus = New Global.System.Data.DataColumn("MatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchStatus)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnBrokerRefNo = New Global.System.Data.DataColumn("BrokerRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerRefNo)
            Me.columnCycle = New Global.System.Data.DataColumn("Cycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycle)
            Me.columnValidated = New Global.System.Data.DataColumn("Validated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidated)
            Me.columnValidatedDate = New Global.System.Data.DataColumn("ValidatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedDate)
            Me.columnValidatedBy = New Global.System.Data.DataColumn("ValidatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCTMID}, true))
            Me.columnqCTMID.AllowDBNull = false
            Me.columnqCTMID.Unique = true
            Me.columnqCTMID.MaxLength = 19
            Me.columnqBlockID.AllowDBNull = false
            Me.columnqBlockID.MaxLength = 19
            Me.columnqAllocationID.AllowDBNull = false
            Me.columnqAllocationID.MaxLength = 19
            Me.columnBrokerBIC.AllowDBNull = false
            Me.columnBrokerBIC.MaxLength = 50
            Me.columnClientBIC.AllowDBNull = false
            Me.columnClientBIC.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTradeDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnDealPrice.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnBlock_Quantity.AllowDBNull = false
            Me.columnBlock_GrossProceed.AllowDBNull = false
            Me.columnBlock_Commission.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnAllocationQuantity.AllowDBNull = false
            Me.columnAllocationGrossProceed.AllowDBNull = false
            Me.columnAllocationNetProceed.AllowDBNull = false
            Me.columnAllocationCommission.AllowDBNull = false
            Me.columnClearingFee.AllowDBNull = false
            Me.columnStampDuty.AllowDBNull = false
            Me.columnGST.AllowDBNull = false
            Me.columnAccInt.AllowDBNull = false
            Me.columnOtherFee.AllowDBNull = false
            Me.columnMatchStatus.AllowDBNull = false
            Me.columnMatchStatus.MaxLength = 25
            Me.columnSource.AllowDBNull = false
            Me.columnSource.MaxLength = 3
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnBrokerRefNo.AllowDBNull = false
            Me.columnBrokerRefNo.MaxLength = 50
            Me.columnCycle.AllowDBNull = false
            Me.columnValidated.AllowDBNull = false
            Me.columnValidatedDate.AllowDBNull = false
            Me.columnValidatedBy.AllowDBNull = false
            Me.columnValidatedBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoPRILEDORPositionTrnRow() As FoPRILEDORPositionTrnRow
            Return CType(Me.NewRow,FoPRILEDORPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoPRILEDORPositionTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoPRILEDORPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoPRILEDORPositionTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoPRILEDORPositionTrnRowChanged(Me, New FoPRILEDORPositionTrnRowChangeEvent(CType(e.Row,FoPRILEDORPositionTrnRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
