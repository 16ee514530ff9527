Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoDORDAVIOSettlementTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOSettlementTrnRow)
        
        Private columnqSettleID As Global.System.Data.DataColumn
        
        Private columnqSubSettleID As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnRevDate As Global.System.Data.DataColumn
        
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnqPaymentModeID As Global.System.Data.DataColumn
        
        Private columnSettleBankAcc As Global.System.Data.DataColumn
        
        Private columnBankedAmt As Global.System.Data.DataColumn
        
        Private columnBankGL As Global.System.Data.DataColumn
        
        Private columnSettleAmt As Global.System.Data.DataColumn
        
        Private columnSettleGL As Global.System.Data.DataColumn
        
        Private columnFXGainsAmt As Global.System.Data.DataColumn
        
        Private columnFXGainsGL As Global.System.Data.DataColumn
        
        Private columnFCSettAmt As Global.System.Data.DataColumn
        
        Private columnFCSettGL As Global.System.Data.DataColumn
        
        Private columnFCSettCostAmt As Global.System.Data.DataColumn
        
        Private columnFCSettCostGL As Global.System.Data.DataColumn
        
        Private columnPaymentRef As Global.System.Data.DataColumn
        
        Private columnVoucherNo As Global.System.Data.DataColumn
        
        Private columnTrialBalanceRef As Global.System.Data.DataColumn
        
        Private columnBCC As Global.System.Data.DataColumn
        
        Private columnReversalFlag As Global.System.Data.DataColumn
        
        Private columnRoundAdj As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleBankAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleBankAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankedAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FXGainsAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXGainsAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FXGainsGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXGainsGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCSettAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCSettAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCSettGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCSettGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCSettCostAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCSettCostAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCSettCostGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCSettCostGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RoundAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoDORDAVIOSettlementTrnRow
            Get
                Return CType(Me.Rows(index),BoDORDAVIOSettlementTrnRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOSettlementTrnRowChanging As BoDORDAVIOSettlementTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOSettlementTrnRowChanged As BoDORDAVIOSettlementTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOSettlementTrnRowDeleting As BoDORDAVIOSettlementTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOSettlementTrnRowDeleted As BoDORDAVIOSettlementTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoDORDAVIOSettlementTrnRow(ByVal row As BoDORDAVIOSettlementTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoDORDAVIOSettlementTrnRow( _
                    ByVal qSettleID As String,  _
                    ByVal qSubSettleID As String,  _
                    ByVal SettleDate As Date,  _
                    ByVal AccDate As Date,  _
                    ByVal RevDate As Date,  _
                    ByVal qEventTrxID As String,  _
                    ByVal Remarks As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal qPaymentModeID As String,  _
                    ByVal SettleBankAcc As String,  _
                    ByVal BankedAmt As Decimal,  _
                    ByVal BankGL As String,  _
                    ByVal SettleAmt As Decimal,  _
                    ByVal SettleGL As String,  _
                    ByVal FXGainsAmt As Decimal,  _
                    ByVal FXGainsGL As String,  _
                    ByVal FCSettAmt As Decimal,  _
                    ByVal FCSettGL As String,  _
                    ByVal FCSettCostAmt As Decimal,  _
                    ByVal FCSettCostGL As String,  _
                    ByVal PaymentRef As String,  _
                    ByVal VoucherNo As String,  _
                    ByVal TrialBalanceRef As String,  _
                    ByVal BCC As String,  _
                    ByVal ReversalFlag As Short,  _
                    ByVal RoundAdj As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As BoDORDAVIOSettlementTrnRow
            Dim rowBoDORDAVIOSettlementTrnRow As BoDORDAVIOSettlementTrnRow = CType(Me.NewRow,BoDORDAVIOSettlementTrnRow)
            Dim columnValuesArray() As Object = New Object() {qSettleID, qSubSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, BankGL, SettleAmt, SettleGL, FXGainsAmt, FXGainsGL, FCSettAmt, FCSettGL, FCSettCostAmt, FCSettCostGL, PaymentRef, VoucherNo, TrialBalanceRef, BCC, ReversalFlag, RoundAdj, KeyInDate, KeyInBy}
            rowBoDORDAVIOSettlementTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoDORDAVIOSettlementTrnRow)
            Return rowBoDORDAVIOSettlementTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqSettleID(ByVal qSettleID As String) As BoDORDAVIOSettlementTrnRow
            Return CType(Me.Rows.Find(New Object() {qSettleID}),BoDORDAVIOSettlementTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOSettlementTrnDataTable = CType(MyBase.Clone,BoDORDAVIOSettlementTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOSettlementTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqSettleID = MyBase.Columns("qSettleID")
            Me.columnqSubSettleID = MyBase.Columns("qSubSettleID")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnRevDate = MyBase.Columns("RevDate")
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqPaymentModeID = MyBase.Columns("qPaymentModeID")
            Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
            Me.columnBankedAmt = MyBase.Columns("BankedAmt")
            Me.columnBankGL = MyBase.Columns("BankGL")
            Me.columnSettleAmt = MyBase.Columns("SettleAmt")
            Me.columnSettleGL = MyBase.Columns("SettleGL")
            Me.columnFXGainsAmt = MyBase.Columns("FXGainsAmt")
            Me.columnFXGainsGL = MyBase.Columns("FXGainsGL")
            Me.columnFCSettAmt = MyBase.Columns("FCSettAmt")
            Me.columnFCSettGL = MyBase.Columns("FCSettGL")
            Me.columnFCSettCostAmt = MyBase.Columns("FCSettCostAmt")
            Me.columnFCSettCostGL = MyBase.Columns("FCSettCostGL")
            Me.columnPaymentRef = MyBase.Columns("PaymentRef")
            Me.columnVoucherNo = MyBase.Columns("VoucherNo")
            Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
            Me.columnBCC = MyBase.Columns("BCC")
            Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
            Me.columnRoundAdj = MyBase.Columns("RoundAdj")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqSettleID = New Global.System.Data.DataColumn("qSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSettleID)
            Me.columnqSubSettleID = New Global.System.Data.DataColumn("qSubSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSubSettleID)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevDate)
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqPaymentModeID = New Global.System.Data.DataColumn("qPaymentModeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPaymentModeID)
            Me.columnSettleBankAcc = New Global.System.Data.DataColumn("SettleBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleBankAcc)
            Me.columnBankedAmt = New Global.System.Data.DataColumn("BankedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankedAmt)
            Me.columnBankGL = New Global.System.Data.DataColumn("BankGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankGL)
            Me.columnSettleAmt = New Global.System.Data.DataColumn("SettleAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleAmt)
            Me.columnSettleGL = New Global.System.Data.DataColumn("SettleGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGL)
            Me.columnFXGainsAmt = New Global.System.Data.DataColumn("FXGainsAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXGainsAmt)
            Me.columnFXGainsGL = New Global.System.Data.DataColumn("FXGainsGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXGainsGL)
            Me.columnFCSettAmt = New Global.System.Data.DataColumn("FCSettAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCSettAmt)
            Me.columnFCSettGL = New Global.System.Data.DataColumn("FCSettGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCSettGL)
            Me.columnFCSettCostAmt = New Global.System.Data.DataColumn("FCSettCostAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCSettCostAmt)
            Me.columnFCSettCostGL = New Global.System.Data.DataColumn("FCSettCostGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCSettCostGL)
            Me.columnPaymentRef = New Global.System.Data.DataColumn("PaymentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentRef)
            Me.columnVoucherNo = New Global.System.Data.DataColumn("VoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherNo)
            Me.columnTrialBalanceRef = New Global.System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrialBalanceRef)
            Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnRoundAdj = New Global.System.Data.DataColumn("RoundAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundAdj)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqSettleID}, true))
            Me.columnqSettleID.AllowDBNull = false
            Me.columnqSettleID.Unique = true
            Me.columnqSettleID.MaxLength = 19
            Me.columnqSubSettleID.AllowDBNull = false
            Me.columnqSubSettleID.MaxLength = 50
            Me.columnSettleDate.AllowDBNull = false
            Me.columnAccDate.AllowDBNull = false
            Me.columnRevDate.AllowDBNull = false
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnqPaymentModeID.AllowDBNull = false
            Me.columnqPaymentModeID.MaxLength = 5
            Me.columnSettleBankAcc.AllowDBNull = false
            Me.columnSettleBankAcc.MaxLength = 20
            Me.columnBankedAmt.AllowDBNull = false
            Me.columnBankGL.AllowDBNull = false
            Me.columnBankGL.MaxLength = 20
            Me.columnSettleAmt.AllowDBNull = false
            Me.columnSettleGL.AllowDBNull = false
            Me.columnSettleGL.MaxLength = 20
            Me.columnFXGainsAmt.AllowDBNull = false
            Me.columnFXGainsGL.AllowDBNull = false
            Me.columnFXGainsGL.MaxLength = 20
            Me.columnFCSettAmt.AllowDBNull = false
            Me.columnFCSettGL.AllowDBNull = false
            Me.columnFCSettGL.MaxLength = 20
            Me.columnFCSettCostAmt.AllowDBNull = false
            Me.columnFCSettCostGL.AllowDBNull = false
            Me.columnFCSettCostGL.MaxLength = 20
            Me.columnPaymentRef.AllowDBNull = false
            Me.columnPaymentRef.MaxLength = 20
            Me.columnVoucherNo.AllowDBNull = false
            Me.columnVoucherNo.MaxLength = 20
            Me.columnTrialBalanceRef.AllowDBNull = false
            Me.columnTrialBalanceRef.MaxLength = 6
            Me.columnBCC.AllowDBNull = false
            Me.columnBCC.MaxLength = 2147483647
            Me.columnReversalFlag.AllowDBNull = false
            Me.columnRoundAdj.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoDORDAVIOSettlementTrnRow() As BoDORDAVIOSettlementTrnRow
            Return CType(Me.NewRow,BoDORDAVIOSettlementTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOSettlementTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOSettlementTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoDORDAVIOSettlementTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOSettlementTrnRowChanged(Me, New BoDORDAVIOSettlementTrnRowChangeEvent(CType(e.Row,BoDORDAVIOSettlementTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoDORDAVIOSettlementTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOSettlementTrnRowChanging(Me, New BoDORDAVIOSettlementTrnRowChangeEvent(CType(e.Row,BoDORDAVIOSettlementTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoDORDAVIOSettlementTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoDORDAVIOSettlementTrnRowDeleted(Me, New BoDORDAVIOSettlementTrnRowChangeEvent(CType(e.Row,BoDORDAVIOSettlementTrnRow), e.Action))
            End If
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
            attribute2.FixedValue = "BoDORDAVIOSettlementTrnDataTable"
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
