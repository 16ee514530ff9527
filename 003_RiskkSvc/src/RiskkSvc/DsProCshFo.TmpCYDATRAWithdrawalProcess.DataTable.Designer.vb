Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
        
        Private columnqTempTrnID As Global.System.Data.DataColumn
        
        Private columnqBatchID As Global.System.Data.DataColumn
        
        Private columnNotificationDate As Global.System.Data.DataColumn
        
        Private columnProcessDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnGrossProceed As Global.System.Data.DataColumn
        
        Private columnNetProceed As Global.System.Data.DataColumn
        
        Private columnExpMngFee As Global.System.Data.DataColumn
        
        Private columnExpPerformanceFee As Global.System.Data.DataColumn
        
        Private columnExpBankCharges As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnExchgRateToMYR As Global.System.Data.DataColumn
        
        Private columnGrossAmountMYR As Global.System.Data.DataColumn
        
        Private columnNetAmountMYR As Global.System.Data.DataColumn
        
        Private columnExpBankChargesMYR As Global.System.Data.DataColumn
        
        Private columnChequeNo As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnMiddleExchangeRate As Global.System.Data.DataColumn
        
        Private columnProcessedDate As Global.System.Data.DataColumn
        
        Private columnProcessedBy As Global.System.Data.DataColumn
        
        Private columnChequeDate As Global.System.Data.DataColumn
        
        Private columnReportDateOne As Global.System.Data.DataColumn
        
        Private columnReportDateTwo As Global.System.Data.DataColumn
        
        Private columnApproveDate As Global.System.Data.DataColumn
        
        Private columnApprovedBy As Global.System.Data.DataColumn
        
        Private columnPaymentMode As Global.System.Data.DataColumn
        
        Private columnRequestApproveDate As Global.System.Data.DataColumn
        
        Private columnRequestApprovedBy As Global.System.Data.DataColumn
        
        Private columnGenFeeDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RequestApproveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestApproveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RequestApprovedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestApprovedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GenFeeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenFeeDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpCYDATRAWithdrawalProcessRow
            Get
                Return CType(Me.Rows(index),TmpCYDATRAWithdrawalProcessRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowChanging As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowChanged As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowDeleting As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowDeleted As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTmpCYDATRAWithdrawalProcessRow( _
                    ByVal qTempTrnID As String,  _
                    ByVal qBatchID As String,  _
                    ByVal NotificationDate As Date,  _
                    ByVal ProcessDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal GrossProceed As Decimal,  _
                    ByVal NetProceed As Decimal,  _
                    ByVal ExpMngFee As Decimal,  _
                    ByVal ExpPerformanceFee As Decimal,  _
                    ByVal ExpBankCharges As Decimal,  _
                    ByVal Type As String,  _
                    ByVal Status As String,  _
                    ByVal ExchgRateToMYR As Double,  _
                    ByVal GrossAmountMYR As Decimal,  _
                    ByVal NetAmountMYR As Decimal,  _
                    ByVal ExpBankChargesMYR As Decimal,  _
                    ByVal ChequeNo As String,  _
                    ByVal Remarks As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal MiddleExchangeRate As Double,  _
                    ByVal ProcessedDate As Date,  _
                    ByVal ProcessedBy As String,  _
                    ByVal ChequeDate As Date,  _
                    ByVal ReportDateOne As Date,  _
                    ByVal ReportDateTwo As Date,  _
                    ByVal ApproveDate As Date,  _
                    ByVal ApprovedBy As String,  _
                    ByVal PaymentMode As String,  _
                    ByVal RequestApproveDate As Date,  _
                    ByVal RequestApprovedBy As String,  _
                    ByVal GenFeeDate As Date) As TmpCYDATRAWithdrawalProcessRow
            Dim rowTmpCYDATRAWithdrawalProcessRow As TmpCYDATRAWithdrawalProcessRow = CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
            Dim columnValuesArray() As Object = New Object() {qTempTrnID, qBatchID, NotificationDate, ProcessDate, qFundCode, GrossProceed, NetProceed, ExpMngFee, ExpPerformanceFee, ExpBankCharges, Type, Status, ExchgRateToMYR, GrossAmountMYR, NetAmountMYR, ExpBankChargesMYR, ChequeNo, Remarks, KeyInDate, KeyInBy, MiddleExchangeRate, ProcessedDate, ProcessedBy, ChequeDate, ReportDateOne, ReportDateTwo, ApproveDate, ApprovedBy, PaymentMode, RequestApproveDate, RequestApprovedBy, GenFeeDate}
            rowTmpCYDATRAWithdrawalProcessRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTmpCYDATRAWithdrawalProcessRow)
            Return rowTmpCYDATRAWithdrawalProcessRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As TmpCYDATRAWithdrawalProcessRow
            Return CType(Me.Rows.Find(New Object() {qTempTrnID}),TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TmpCYDATRAWithdrawalProcessDataTable = CType(MyBase.Clone,TmpCYDATRAWithdrawalProcessDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TmpCYDATRAWithdrawalProcessDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
            Me.columnqBatchID = MyBase.Columns("qBatchID")
            Me.columnNotificationDate = MyBase.Columns("NotificationDate")
            Me.columnProcessDate = MyBase.Columns("ProcessDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnExpMngFee = MyBase.Columns("ExpMngFee")
            Me.columnExpPerformanceFee = MyBase.Columns("ExpPerformanceFee")
            Me.columnExpBankCharges = MyBase.Columns("ExpBankCharges")
            Me.columnType = MyBase.Columns("Type")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnExchgRateToMYR = MyBase.Columns("ExchgRateToMYR")
            Me.columnGrossAmountMYR = MyBase.Columns("GrossAmountMYR")
            Me.columnNetAmountMYR = MyBase.Columns("NetAmountMYR")
            Me.columnExpBankChargesMYR = MyBase.Columns("ExpBankChargesMYR")
            Me.columnChequeNo = MyBase.Columns("ChequeNo")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnMiddleExchangeRate = MyBase.Columns("MiddleExchangeRate")
            Me.columnProcessedDate = MyBase.Columns("ProcessedDate")
            Me.columnProcessedBy = MyBase.Columns("ProcessedBy")
            Me.columnChequeDate = MyBase.Columns("ChequeDate")
            Me.columnReportDateOne = MyBase.Columns("ReportDateOne")
            Me.columnReportDateTwo = MyBase.Columns("ReportDateTwo")
            Me.columnApproveDate = MyBase.Columns("ApproveDate")
            Me.columnApprovedBy = MyBase.Columns("ApprovedBy")
            Me.columnPaymentMode = MyBase.Columns("PaymentMode")
            Me.columnRequestApproveDate = MyBase.Columns("RequestApproveDate")
            Me.columnRequestApprovedBy = MyBase.Columns("RequestApprovedBy")
            Me.columnGenFeeDate = MyBase.Columns("GenFeeDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTempTrnID)
            Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBatchID)
            Me.columnNotificationDate = New Global.System.Data.DataColumn("NotificationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificationDate)
            Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnExpMngFee = New Global.System.Data.DataColumn("ExpMngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpMngFee)
            Me.columnExpPerformanceFee = New Global.System.Data.DataColumn("ExpPerformanceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpPerformanceFee)
            Me.columnExpBankCharges = New Global.System.Data.DataColumn("ExpBankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpBankCharges)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnExchgRateToMYR = New Global.System.Data.DataColumn("ExchgRateToMYR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateToMYR)
            Me.columnGrossAmountMYR = New Global.System.Data.DataColumn("GrossAmountMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmountMYR)
            Me.columnNetAmountMYR = New Global.System.Data.DataColumn("NetAmountMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmountMYR)
            Me.columnExpBankChargesMYR = New Global.System.Data.DataColumn("ExpBankChargesMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpBankChargesMYR)
            Me.columnChequeNo = New Global.System.Data.DataColumn("ChequeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeNo)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnMiddleExchangeRate = New Global.System.Data.DataColumn("MiddleExchangeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleExchangeRate)
            Me.columnProcessedDate = New Global.System.Data.DataColumn("ProcessedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessedDate)
            Me.columnProcessedBy = New Global.System.Data.DataColumn("ProcessedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessedBy)
            Me.columnChequeDate = New Global.System.Data.DataColumn("ChequeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeDate)
            Me.columnReportDateOne = New Global.System.Data.DataColumn("ReportDateOne", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDateOne)
            Me.columnReportDateTwo = New Global.System.Data.DataColumn("ReportDateTwo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDateTwo)
            Me.columnApproveDate = New Global.System.Data.DataColumn("ApproveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproveDate)
            Me.columnApprovedBy = New Global.System.Data.DataColumn("ApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedBy)
            Me.columnPaymentMode = New Global.System.Data.DataColumn("PaymentMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentMode)
            Me.columnRequestApproveDate = New Global.System.Data.DataColumn("RequestApproveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestApproveDate)
            Me.columnRequestApprovedBy = New Global.System.Data.DataColumn("RequestApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestApprovedBy)
            Me.columnGenFeeDate = New Global.System.Data.DataColumn("GenFeeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenFeeDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
            Me.columnqTempTrnID.AllowDBNull = false
            Me.columnqTempTrnID.Unique = true
            Me.columnqTempTrnID.MaxLength = 19
            Me.columnqBatchID.AllowDBNull = false
            Me.columnqBatchID.MaxLength = 19
            Me.columnNotificationDate.AllowDBNull = false
            Me.columnProcessDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnGrossProceed.AllowDBNull = false
            Me.columnNetProceed.AllowDBNull = false
            Me.columnExpMngFee.AllowDBNull = false
            Me.columnExpPerformanceFee.AllowDBNull = false
            Me.columnExpBankCharges.AllowDBNull = false
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 10
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnExchgRateToMYR.AllowDBNull = false
            Me.columnGrossAmountMYR.AllowDBNull = false
            Me.columnNetAmountMYR.AllowDBNull = false
            Me.columnExpBankChargesMYR.AllowDBNull = false
            Me.columnChequeNo.AllowDBNull = false
            Me.columnChequeNo.MaxLength = 50
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnMiddleExchangeRate.AllowDBNull = false
            Me.columnProcessedDate.AllowDBNull = false
            Me.columnProcessedBy.AllowDBNull = false
            Me.columnProcessedBy.MaxLength = 20
            Me.columnChequeDate.AllowDBNull = false
            Me.columnReportDateOne.AllowDBNull = false
            Me.columnReportDateTwo.AllowDBNull = false
            Me.columnApproveDate.AllowDBNull = false
            Me.columnApprovedBy.AllowDBNull = false
            Me.columnApprovedBy.MaxLength = 20
            Me.columnPaymentMode.AllowDBNull = false
            Me.columnPaymentMode.MaxLength = 200
            Me.columnRequestApproveDate.AllowDBNull = false
            Me.columnRequestApprovedBy.AllowDBNull = false
            Me.columnRequestApprovedBy.MaxLength = 20
            Me.columnGenFeeDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTmpCYDATRAWithdrawalProcessRow() As TmpCYDATRAWithdrawalProcessRow
            Return CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TmpCYDATRAWithdrawalProcessRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TmpCYDATRAWithdrawalProcessRowChanged(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TmpCYDATRAWithdrawalProcessRowChanging(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleted(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleting(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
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
            attribute2.FixedValue = "TmpCYDATRAWithdrawalProcessDataTable"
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
