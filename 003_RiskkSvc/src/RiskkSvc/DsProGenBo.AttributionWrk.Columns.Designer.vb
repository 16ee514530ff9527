Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoDORDAVIOAttributionWrkDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOAttributionWrkRow)
        
        Private columnBizDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundVal As Global.System.Data.DataColumn
        
        Private columnEquityVal As Global.System.Data.DataColumn
        
        Private columnCashVal As Global.System.Data.DataColumn
        
        Private columnBondVal As Global.System.Data.DataColumn
        
        Private columnLiquid As Global.System.Data.DataColumn
        
        Private columnFundPL As Global.System.Data.DataColumn
        
        Private columnFundReturn As Global.System.Data.DataColumn
        
        Private columnMgrFee As Global.System.Data.DataColumn
        
        Private columnOtherExp As Global.System.Data.DataColumn
        
        Private columnNetRtn As Global.System.Data.DataColumn
        
        Private columnForeignInv As Global.System.Data.DataColumn
        
        Private columnForeignPL As Global.System.Data.DataColumn
        
        Private columnFXGains As Global.System.Data.DataColumn
        
        Private columnWeightCash As Global.System.Data.DataColumn
        
        Private columnWeightBond As Global.System.Data.DataColumn
        
        Private columnWeight0 As Global.System.Data.DataColumn
        
        Private columnWeight1 As Global.System.Data.DataColumn
        
        Private columnWeight2 As Global.System.Data.DataColumn
        
        Private columnWeight3 As Global.System.Data.DataColumn
        
        Private columnWeight4 As Global.System.Data.DataColumn
        
        Private columnWeight5 As Global.System.Data.DataColumn
        
        Private columnWeight6 As Global.System.Data.DataColumn
        
        Private columnWeight7 As Global.System.Data.DataColumn
        
        Private columnWeight8 As Global.System.Data.DataColumn
        
        Private columnWeight9 As Global.System.Data.DataColumn
        
        Private columnWeight10 As Global.System.Data.DataColumn
        
        Private columnWeight11 As Global.System.Data.DataColumn
        
        Private columnWeight12 As Global.System.Data.DataColumn
        
        Private columnWeight13 As Global.System.Data.DataColumn
        
        Private columnWeight14 As Global.System.Data.DataColumn
        
        Private columnWeight15 As Global.System.Data.DataColumn
        
        Private columnWeight16 As Global.System.Data.DataColumn
        
        Private columnWeight17 As Global.System.Data.DataColumn
        
        Private columnWeight18 As Global.System.Data.DataColumn
        
        Private columnWeight19 As Global.System.Data.DataColumn
        
        Private columnWeight20 As Global.System.Data.DataColumn
        
        Private columnWeight21 As Global.System.Data.DataColumn
        
        Private columnWeight22 As Global.System.Data.DataColumn
        
        Private columnWeight23 As Global.System.Data.DataColumn
        
        Private columnWeight24 As Global.System.Data.DataColumn
        
        Private columnWeight25 As Global.System.Data.DataColumn
        
        Private columnWeight26 As Global.System.Data.DataColumn
        
        Private columnWeight27 As Global.System.Data.DataColumn
        
        Private columnWeight28 As Global.System.Data.DataColumn
        
        Private columnWeight29 As Global.System.Data.DataColumn
        
        Private columnWeight30 As Global.System.Data.DataColumn
        
        Private columnReturnCash As Global.System.Data.DataColumn
        
        Private columnReturnBond As Global.System.Data.DataColumn
        
        Private columnReturn0 As Global.System.Data.DataColumn
        
        Private columnReturn1 As Global.System.Data.DataColumn
        
        Private columnReturn2 As Global.System.Data.DataColumn
        
        Private columnReturn3 As Global.System.Data.DataColumn
        
        Private columnReturn4 As Global.System.Data.DataColumn
        
        Private columnReturn5 As Global.System.Data.DataColumn
        
        Private columnReturn6 As Global.System.Data.DataColumn
        
        Private columnReturn7 As Global.System.Data.DataColumn
        
        Private columnReturn8 As Global.System.Data.DataColumn
        
        Private columnReturn9 As Global.System.Data.DataColumn
        
        Private columnReturn10 As Global.System.Data.DataColumn
        
        Private columnReturn11 As Global.System.Data.DataColumn
        
        Private columnReturn12 As Global.System.Data.DataColumn
        
        Private columnReturn13 As Global.System.Data.DataColumn
        
        Private columnReturn14 As Global.System.Data.DataColumn
        
        Private columnReturn15 As Global.System.Data.DataColumn
        
        Private columnReturn16 As Global.System.Data.DataColumn
        
        Private columnReturn17 As Global.System.Data.DataColumn
        
        Private columnReturn18 As Global.System.Data.DataColumn
        
        Private columnReturn19 As Global.System.Data.DataColumn
        
        Private columnReturn20 As Global.System.Data.DataColumn
        
        Private columnReturn21 As Global.System.Data.DataColumn
        
        Private columnReturn22 As Global.System.Data.DataColumn
        
        Private columnReturn23 As Global.System.Data.DataColumn
        
        Private columnReturn24 As Global.System.Data.DataColumn
        
        Private columnReturn25 As Global.System.Data.DataColumn
        
        Private columnReturn26 As Global.System.Data.DataColumn
        
        Private columnReturn27 As Global.System.Data.DataColumn
        
        Private columnReturn28 As Global.System.Data.DataColumn
        
        Private columnReturn29 As Global.System.Data.DataColumn
        
        Private columnReturn30 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOAttributionWrkRowChanging As BoDORDAVIOAttributionWrkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOAttributionWrkRowChanged As BoDORDAVIOAttributionWrkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOAttributionWrkRowDeleting As BoDORDAVIOAttributionWrkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoDORDAVIOAttributionWrkRowDeleted As BoDORDAVIOAttributionWrkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoDORDAVIOAttributionWrkRow(ByVal row As BoDORDAVIOAttributionWrkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoDORDAVIOAttributionWrkRow(ByVal BizDate As Date, ByVal qFundCode As String, ByVal FundVal As Decimal, ByVal EquityVal As Decimal, ByVal CashVal As Decimal, ByVal BondVal As Decimal, ByVal Liquid As Decimal, ByVal FundPL As Decimal, ByVal FundReturn As Decimal, ByVal MgrFee As Decimal, ByVal OtherExp As Decimal, ByVal NetRtn As Decimal, ByVal ForeignInv As Decimal, ByVal ForeignPL As Decimal, ByVal FXGains As Decimal, ByVal WeightCash As Double, ByVal WeightBond As Double, ByVal Weight0 As Double, ByVal Weight1 As Double, ByVal Weight2 As Double, ByVal Weight3 As Double, ByVal Weight4 As Double, ByVal Weight5 As Double, ByVal Weight6 As Double, ByVal Weight7 As Double, ByVal Weight8 As Double, ByVal Weight9 As Double, ByVal Weight10 As Double, ByVal Weight11 As Double, ByVal Weight12 As Double, ByVal Weight13 As Double, ByVal Weight14 As Double, ByVal Weight15 As Double, ByVal Weight16 As Double, ByVal Weight17 As Double, ByVal Weight18 As Double, ByVal Weight19 As Double, ByVal Weight20 As Double, ByVal Weight21 As Double, ByVal Weight22 As Double, ByVal Weight23 As Double, ByVal Weight24 As Double, ByVal Weight25 As Double, ByVal Weight26 As Double, ByVal Weight27 As Double, ByVal Weight28 As Double, ByVal Weight29 As Double, ByVal Weight30 As Double, ByVal ReturnCash As Double, ByVal ReturnBond As Double, ByVal Return0 As Double, ByVal Return1 As Double, ByVal Return2 As Double, ByVal Return3 As Double, ByVal Return4 As Double, ByVal Return5 As Double, ByVal Return6 As Double, ByVal Return7 As Double, ByVal Return8 As Double, ByVal Return9 As Double, ByVal Return10 As Double, ByVal Return11 As Double, ByVal Return12 As Double, ByVal Return13 As Double, ByVal Return14 As Double, ByVal Return15 As Double, ByVal Return16 As Double, ByVal Return17 As Double, ByVal Return18 As Double, ByVal Return19 As Double, ByVal Return20 As Double, ByVal Return21 As Double, ByVal Return22 As Double, ByVal Return23 As Double, ByVal Return24 As Double, ByVal Return25 As Double, ByVal Return26 As Double, ByVal Return27 As Double, ByVal Return28 As Double, ByVal Return29 As Double, ByVal Return30 As Double) As BoDORDAVIOAttributionWrkRow
            Dim rowBoDORDAVIOAttributionWrkRow As BoDORDAVIOAttributionWrkRow = CType(Me.NewRow,BoDORDAVIOAttributionWrkRow)
            Dim columnValuesArray() As Object = New Object() {BizDate, qFundCode, FundVal, EquityVal, CashVal, BondVal, Liquid, FundPL, FundReturn, MgrFee, OtherExp, NetRtn, ForeignInv, ForeignPL, FXGains, WeightCash, WeightBond, Weight0, Weight1, Weight2, Weight3, Weight4, Weight5, Weight6, Weight7, Weight8, Weight9, Weight10, Weight11, Weight12, Weight13, Weight14, Weight15, Weight16, Weight17, Weight18, Weight19, Weight20, Weight21, Weight22, Weight23, Weight24, Weight25, Weight26, Weight27, Weight28, Weight29, Weight30, ReturnCash, ReturnBond, Return0, Return1, Return2, Return3, Return4, Return5, Return6, Return7, Return8, Return9, Return10, Return11, Return12, Return13, Return14, Return15, Return16, Return17, Return18, Return19, Return20, Return21, Return22, Return23, Return24, Return25, Return26, Return27, Return28, Return29, Return30}
            rowBoDORDAVIOAttributionWrkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoDORDAVIOAttributionWrkRow)
            Return rowBoDORDAVIOAttributionWrkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByBizDateqFundCode(ByVal BizDate As Date, ByVal qFundCode As String) As BoDORDAVIOAttributionWrkRow
            Return CType(Me.Rows.Find(New Object() {BizDate, qFundCode}),BoDORDAVIOAttributionWrkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOAttributionWrkDataTable = CType(MyBase.Clone,BoDORDAVIOAttributionWrkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOAttributionWrkDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBizDate = MyBase.Columns("BizDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundVal = MyBase.Columns("FundVal")
            Me.columnEquityVal = MyBase.Columns("EquityVal")
            Me.columnCashVal = MyBase.Columns("CashVal")
            Me.columnBondVal = MyBase.Columns("BondVal")
            Me.columnLiquid = MyBase.Columns("Liquid")
            Me.columnFundPL = MyBase.Columns("FundPL")
            Me.columnFundReturn = MyBase.Columns("FundReturn")
            Me.columnMgrFee = MyBase.Columns("MgrFee")
            Me.columnOtherExp = MyBase.Columns("OtherExp")
            Me.columnNetRtn = MyBase.Columns("NetRtn")
            Me.columnForeignInv = MyBase.Columns("ForeignInv")
            Me.columnForeignPL = MyBase.Columns("ForeignPL")
            Me.columnFXGains = MyBase.Columns("FXGains")
            Me.columnWeightCash = MyBase.Columns("WeightCash")
            Me.columnWeightBond = MyBase.Columns("WeightBond")
            Me.columnWeight0 = MyBase.Columns("Weight0")
            Me.columnWeight1 = MyBase.Columns("Weight1")
            Me.columnWeight2 = MyBase.Columns("Weight2")
            Me.columnWeight3 = MyBase.Columns("Weight3")
            Me.columnWeight4 = MyBase.Columns("Weight4")
            Me.columnWeight5 = MyBase.Columns("Weight5")
            Me.columnWeight6 = MyBase.Columns("Weight6")
            Me.columnWeight7 = MyBase.Columns("Weight7")
            Me.columnWeight8 = MyBase.Columns("Weight8")
            Me.columnWeight9 = MyBase.Columns("Weight9")
            Me.columnWeight10 = MyBase.Columns("Weight10")
            Me.columnWeight11 = MyBase.Columns("Weight11")
            Me.columnWeight12 = MyBase.Columns("Weight12")
            Me.columnWeight13 = MyBase.Columns("Weight13")
            Me.columnWeight14 = MyBase.Columns("Weight14")
            Me.columnWeight15 = MyBase.Columns("Weight15")
            Me.columnWeight16 = MyBase.Columns("Weight16")
            Me.columnWeight17 = MyBase.Columns("Weight17")
            Me.columnWeight18 = MyBase.Columns("Weight18")
            Me.columnWeight19 = MyBase.Columns("Weight19")
            Me.columnWeight20 = MyBase.Columns("Weight20")
            Me.columnWeight21 = MyBase.Columns("Weight21")
            Me.columnWeight22 = MyBase.Columns("Weight22")
            Me.columnWeight23 = MyBase.Columns("Weight23")
            Me.columnWeight24 = MyBase.Columns("Weight24")
            Me.columnWeight25 = MyBase.Columns("Weight25")
            Me.columnWeight26 = MyBase.Columns("Weight26")
            Me.columnWeight27 = MyBase.Columns("Weight27")
            Me.columnWeight28 = MyBase.Columns("Weight28")
            Me.columnWeight29 = MyBase.Columns("Weight29")
            Me.columnWeight30 = MyBase.Columns("Weight30")
            Me.columnReturnCash = MyBase.Columns("ReturnCash")
            Me.columnReturnBond = MyBase.Columns("ReturnBond")
            Me.columnReturn0 = MyBase.Columns("Return0")
            Me.columnReturn1 = MyBase.Columns("Return1")
            Me.columnReturn2 = MyBase.Columns("Return2")
            Me.columnReturn3 = MyBase.Columns("Return3")
            Me.columnReturn4 = MyBase.Columns("Return4")
            Me.columnReturn5 = MyBase.Columns("Return5")
            Me.columnReturn6 = MyBase.Columns("Return6")
            Me.columnReturn7 = MyBase.Columns("Return7")
            Me.columnReturn8 = MyBase.Columns("Return8")
            Me.columnReturn9 = MyBase.Columns("Return9")
            Me.columnReturn10 = MyBase.Columns("Return10")
            Me.columnReturn11 = MyBase.Columns("Return11")
            Me.columnReturn12 = MyBase.Columns("Return12")
            Me.columnReturn13 = MyBase.Columns("Return13")
            Me.columnReturn14 = MyBase.Columns("Return14")
            Me.columnReturn15 = MyBase.Columns("Return15")
            Me.columnReturn16 = MyBase.Columns("Return16")
            Me.columnReturn17 = MyBase.Columns("Return17")
            Me.columnReturn18 = MyBase.Columns("Return18")
            Me.columnReturn19 = MyBase.Columns("Return19")
            Me.columnReturn20 = MyBase.Columns("Return20")
            Me.columnReturn21 = MyBase.Columns("Return21")
            Me.columnReturn22 = MyBase.Columns("Return22")
            Me.columnReturn23 = MyBase.Columns("Return23")
            Me.columnReturn24 = MyBase.Columns("Return24")
            Me.columnReturn25 = MyBase.Columns("Return25")
            Me.columnReturn26 = MyBase.Columns("Return26")
            Me.columnReturn27 = MyBase.Columns("Return27")
            Me.columnReturn28 = MyBase.Columns("Return28")
            Me.columnReturn29 = MyBase.Columns("Return29")
            Me.columnReturn30 = MyBase.Columns("Return30")
        End Sub
        
    End Class
    
End Class
End Namespace
