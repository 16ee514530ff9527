Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectByCompanyByStateRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnFundCycle As Global.System.Data.DataColumn
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnLastValDate As Global.System.Data.DataColumn
        
        Private columnBuyPrice As Global.System.Data.DataColumn
        
        Private columnSellPrice As Global.System.Data.DataColumn
        
        Private columnValPrice As Global.System.Data.DataColumn
        
        Private columnValPriceBF As Global.System.Data.DataColumn
        
        Private columnValPriceB4Dist As Global.System.Data.DataColumn
        
        Private columnSecReturn As Global.System.Data.DataColumn
        
        Private columnBenchReturn As Global.System.Data.DataColumn
        
        Private columnPriceChange As Global.System.Data.DataColumn
        
        Private columnPriceChangeChk As Global.System.Data.DataColumn
        
        Private columnCshFXNGainBF As Global.System.Data.DataColumn
        
        Private columnCshFXNGain As Global.System.Data.DataColumn
        
        Private columnTranPnL As Global.System.Data.DataColumn
        
        Private columnUnrealisedGains As Global.System.Data.DataColumn
        
        Private columnNAVBF As Global.System.Data.DataColumn
        
        Private columnManJournal As Global.System.Data.DataColumn
        
        Private columnCheckZero As Global.System.Data.DataColumn
        
        Private columnFaceValueBF As Global.System.Data.DataColumn
        
        Private columnFaceValue As Global.System.Data.DataColumn
        
        Private columnFaceValueTran As Global.System.Data.DataColumn
        
        Private columnSecCostBF As Global.System.Data.DataColumn
        
        Private columnSecCost As Global.System.Data.DataColumn
        
        Private columnSecCostTran As Global.System.Data.DataColumn
        
        Private columnCheckZeroAll As Global.System.Data.DataColumn
        
        Private columnCheckTB As Global.System.Data.DataColumn
        
        Private columnCheckBS As Global.System.Data.DataColumn
        
        Private columnCheckBFTB As Global.System.Data.DataColumn
        
        Private columnCheckVal As Global.System.Data.DataColumn
        
        Private columnTotalUnits As Global.System.Data.DataColumn
        
        Private columnTotalUnitsBF As Global.System.Data.DataColumn
        
        Private columnUnitsCreated As Global.System.Data.DataColumn
        
        Private columnUnitsReInvest As Global.System.Data.DataColumn
        
        Private columnUnitsRedeem As Global.System.Data.DataColumn
        
        Private columnUnitsBonus As Global.System.Data.DataColumn
        
        Private columnDollarCreated As Global.System.Data.DataColumn
        
        Private columnDollarReinvest As Global.System.Data.DataColumn
        
        Private columnDollarRedeem As Global.System.Data.DataColumn
        
        Private columnDollarBonus As Global.System.Data.DataColumn
        
        Private columnGAV As Global.System.Data.DataColumn
        
        Private columnGAVx As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnNAVx As Global.System.Data.DataColumn
        
        Private columnEquityLoc As Global.System.Data.DataColumn
        
        Private columnEquityFXN As Global.System.Data.DataColumn
        
        Private columnBondLoc As Global.System.Data.DataColumn
        
        Private columnBondFXN As Global.System.Data.DataColumn
        
        Private columnTrusts As Global.System.Data.DataColumn
        
        Private columnRepo As Global.System.Data.DataColumn
        
        Private columnCash As Global.System.Data.DataColumn
        
        Private columnDevMV As Global.System.Data.DataColumn
        
        Private columnOthersMV As Global.System.Data.DataColumn
        
        Private columnCashFX As Global.System.Data.DataColumn
        
        Private columnTradeCreditor As Global.System.Data.DataColumn
        
        Private columnMngtDebtor As Global.System.Data.DataColumn
        
        Private columnTradeDebtor As Global.System.Data.DataColumn
        
        Private columnMngtCreditor As Global.System.Data.DataColumn
        
        Private columnDivAccrual As Global.System.Data.DataColumn
        
        Private columnDivTaxRec As Global.System.Data.DataColumn
        
        Private columnOthDebtor As Global.System.Data.DataColumn
        
        Private columnOthCreditor As Global.System.Data.DataColumn
        
        Private columnProTax As Global.System.Data.DataColumn
        
        Private columnProDefTax As Global.System.Data.DataColumn
        
        Private columnProDistri As Global.System.Data.DataColumn
        
        Private columnOthers As Global.System.Data.DataColumn
        
        Private columnSumCF As Global.System.Data.DataColumn
        
        Private columnMngFeeBF As Global.System.Data.DataColumn
        
        Private columnMngRebateBF As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeBF As Global.System.Data.DataColumn
        
        Private columnAuditorFeeBF As Global.System.Data.DataColumn
        
        Private columnCustodianFeeBF As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeBF As Global.System.Data.DataColumn
        
        Private columnMngFee As Global.System.Data.DataColumn
        
        Private columnMngRebate As Global.System.Data.DataColumn
        
        Private columnOneDayMngRebate As Global.System.Data.DataColumn
        
        Private columnDistribution As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnAuditorFee As Global.System.Data.DataColumn
        
        Private columnCustodianFee As Global.System.Data.DataColumn
        
        Private columnOneDayCustodianFee As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnOneDayBrokerageFee As Global.System.Data.DataColumn
        
        Private columnTaxAllowExp As Global.System.Data.DataColumn
        
        Private columnTaxGrossIncomeChrg As Global.System.Data.DataColumn
        
        Private columnTaxAggregrateGrossInc As Global.System.Data.DataColumn
        
        Private columnTaxInc As Global.System.Data.DataColumn
        
        Private columnTaxIncToday As Global.System.Data.DataColumn
        
        Private columnTaxDefToday As Global.System.Data.DataColumn
        
        Private columnFXDivDebtors As Global.System.Data.DataColumn
        
        Private columnFXDebtors As Global.System.Data.DataColumn
        
        Private columnFXCreditors As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnMngFeeRate As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeRate As Global.System.Data.DataColumn
        
        Private columnAuditorFeeAmt As Global.System.Data.DataColumn
        
        Private columnCustodianFeeRate As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeRate As Global.System.Data.DataColumn
        
        Private columnOtherFeeAmt As Global.System.Data.DataColumn
        
        Private columnMinTrusteeFeeAmt As Global.System.Data.DataColumn
        
        Private columnBenchmarkIndex As Global.System.Data.DataColumn
        
        Private columnBuySellDiff As Global.System.Data.DataColumn
        
        Private columnFeeCalcMethod As Global.System.Data.DataColumn
        
        Private columnTaxCalcMethod As Global.System.Data.DataColumn
        
        Private columnRebateMethod As Global.System.Data.DataColumn
        
        Private columnUnitCreationMethod As Global.System.Data.DataColumn
        
        Private columnUnitCreationSettLag As Global.System.Data.DataColumn
        
        Private columnUnitCancellationSettLag As Global.System.Data.DataColumn
        
        Private columnCloseFlag As Global.System.Data.DataColumn
        
        Private columnPubPriceRnding As Global.System.Data.DataColumn
        
        Private columnOvrMngFee As Global.System.Data.DataColumn
        
        Private columnOvrMngRebate As Global.System.Data.DataColumn
        
        Private columnOvrTrusteeFee As Global.System.Data.DataColumn
        
        Private columnOvrCustodianFee As Global.System.Data.DataColumn
        
        Private columnOvrTaxIncToday As Global.System.Data.DataColumn
        
        Private columnOvrTaxDefToday As Global.System.Data.DataColumn
        
        Private columnOvrDistribution As Global.System.Data.DataColumn
        
        Private columnDistriStatus As Global.System.Data.DataColumn
        
        Private columnLastCalculation As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnOthCharges1 As Global.System.Data.DataColumn
        
        Private columnOthCharges2 As Global.System.Data.DataColumn
        
        Private columnLicensesFees As Global.System.Data.DataColumn
        
        Private columnGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnOthCharges1Rate As Global.System.Data.DataColumn
        
        Private columnOthCharges2Rate As Global.System.Data.DataColumn
        
        Private columnLicenseFeeRate As Global.System.Data.DataColumn
        
        Private columnGSTFeeRate As Global.System.Data.DataColumn
        
        Private columnOvrAuditorFee As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges1 As Global.System.Data.DataColumn
        
        Private columnOvrOthCharges2 As Global.System.Data.DataColumn
        
        Private columnOvrLicenseFee As Global.System.Data.DataColumn
        
        Private columnOvrGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnOthCharges1BF As Global.System.Data.DataColumn
        
        Private columnOthCharges2BF As Global.System.Data.DataColumn
        
        Private columnLicensesFeesBF As Global.System.Data.DataColumn
        
        Private columnGSTRevChargeBF As Global.System.Data.DataColumn
        
        Private columnOvrBrokerageFee As Global.System.Data.DataColumn
        
        Private columnUPMultiClassType As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectByCompanyByStateRowDeleting As pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectByCompanyByStateRowDeleted As pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoAAAUPricingTrnSelectByCompanyByStateRow(ByVal row As pBoAAAUPricingTrnSelectByCompanyByStateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoAAAUPricingTrnSelectByCompanyByStateRow( _
                    ByVal qFundCode As String,  _
                    ByVal FundName As String,  _
                    ByVal UTFlag As Short,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qValDate As Date,  _
                    ByVal Frequency As Integer,  _
                    ByVal LastValDate As Date,  _
                    ByVal BuyPrice As Decimal,  _
                    ByVal SellPrice As Decimal,  _
                    ByVal ValPrice As Decimal,  _
                    ByVal ValPriceBF As Decimal,  _
                    ByVal ValPriceB4Dist As Decimal,  _
                    ByVal SecReturn As Decimal,  _
                    ByVal BenchReturn As Decimal,  _
                    ByVal PriceChange As Decimal,  _
                    ByVal PriceChangeChk As Decimal,  _
                    ByVal CshFXNGainBF As Decimal,  _
                    ByVal CshFXNGain As Decimal,  _
                    ByVal TranPnL As Decimal,  _
                    ByVal UnrealisedGains As Decimal,  _
                    ByVal NAVBF As Decimal,  _
                    ByVal ManJournal As Decimal,  _
                    ByVal CheckZero As Decimal,  _
                    ByVal FaceValueBF As Decimal,  _
                    ByVal FaceValue As Decimal,  _
                    ByVal FaceValueTran As Decimal,  _
                    ByVal SecCostBF As Decimal,  _
                    ByVal SecCost As Decimal,  _
                    ByVal SecCostTran As Decimal,  _
                    ByVal CheckZeroAll As Decimal,  _
                    ByVal CheckTB As Decimal,  _
                    ByVal CheckBS As Decimal,  _
                    ByVal CheckBFTB As Decimal,  _
                    ByVal CheckVal As Integer,  _
                    ByVal TotalUnits As Decimal,  _
                    ByVal TotalUnitsBF As Decimal,  _
                    ByVal UnitsCreated As Decimal,  _
                    ByVal UnitsReInvest As Decimal,  _
                    ByVal UnitsRedeem As Decimal,  _
                    ByVal UnitsBonus As Decimal,  _
                    ByVal DollarCreated As Decimal,  _
                    ByVal DollarReinvest As Decimal,  _
                    ByVal DollarRedeem As Decimal,  _
                    ByVal DollarBonus As Decimal,  _
                    ByVal GAV As Decimal,  _
                    ByVal GAVx As Decimal,  _
                    ByVal NAV As Decimal,  _
                    ByVal NAVx As Decimal,  _
                    ByVal EquityLoc As Decimal,  _
                    ByVal EquityFXN As Decimal,  _
                    ByVal BondLoc As Decimal,  _
                    ByVal BondFXN As Decimal,  _
                    ByVal Trusts As Decimal,  _
                    ByVal Repo As Decimal,  _
                    ByVal Cash As Decimal,  _
                    ByVal DevMV As Decimal,  _
                    ByVal OthersMV As Decimal,  _
                    ByVal CashFX As Decimal,  _
                    ByVal TradeCreditor As Decimal,  _
                    ByVal MngtDebtor As Decimal,  _
                    ByVal TradeDebtor As Decimal,  _
                    ByVal MngtCreditor As Decimal,  _
                    ByVal DivAccrual As Decimal,  _
                    ByVal DivTaxRec As Decimal,  _
                    ByVal OthDebtor As Decimal,  _
                    ByVal OthCreditor As Decimal,  _
                    ByVal ProTax As Decimal,  _
                    ByVal ProDefTax As Decimal,  _
                    ByVal ProDistri As Decimal,  _
                    ByVal Others As Decimal,  _
                    ByVal SumCF As Decimal,  _
                    ByVal MngFeeBF As Decimal,  _
                    ByVal MngRebateBF As Decimal,  _
                    ByVal TrusteeFeeBF As Decimal,  _
                    ByVal AuditorFeeBF As Decimal,  _
                    ByVal CustodianFeeBF As Decimal,  _
                    ByVal BrokerageFeeBF As Decimal,  _
                    ByVal MngFee As Decimal,  _
                    ByVal MngRebate As Decimal,  _
                    ByVal OneDayMngRebate As Decimal,  _
                    ByVal Distribution As Decimal,  _
                    ByVal TrusteeFee As Decimal,  _
                    ByVal AuditorFee As Decimal,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal OneDayCustodianFee As Decimal,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal OneDayBrokerageFee As Decimal,  _
                    ByVal TaxAllowExp As Decimal,  _
                    ByVal TaxGrossIncomeChrg As Decimal,  _
                    ByVal TaxAggregrateGrossInc As Decimal,  _
                    ByVal TaxInc As Decimal,  _
                    ByVal TaxIncToday As Decimal,  _
                    ByVal TaxDefToday As Decimal,  _
                    ByVal FXDivDebtors As Decimal,  _
                    ByVal FXDebtors As Decimal,  _
                    ByVal FXCreditors As Decimal,  _
                    ByVal TaxRate As Decimal,  _
                    ByVal MngFeeRate As String,  _
                    ByVal TrusteeFeeRate As String,  _
                    ByVal AuditorFeeAmt As Decimal,  _
                    ByVal CustodianFeeRate As String,  _
                    ByVal BrokerageFeeRate As String,  _
                    ByVal OtherFeeAmt As Decimal,  _
                    ByVal MinTrusteeFeeAmt As Decimal,  _
                    ByVal BenchmarkIndex As String,  _
                    ByVal BuySellDiff As Decimal,  _
                    ByVal FeeCalcMethod As String,  _
                    ByVal TaxCalcMethod As String,  _
                    ByVal RebateMethod As String,  _
                    ByVal UnitCreationMethod As String,  _
                    ByVal UnitCreationSettLag As Integer,  _
                    ByVal UnitCancellationSettLag As Integer,  _
                    ByVal CloseFlag As String,  _
                    ByVal PubPriceRnding As Integer,  _
                    ByVal OvrMngFee As Decimal,  _
                    ByVal OvrMngRebate As Decimal,  _
                    ByVal OvrTrusteeFee As Decimal,  _
                    ByVal OvrCustodianFee As Decimal,  _
                    ByVal OvrTaxIncToday As Decimal,  _
                    ByVal OvrTaxDefToday As Decimal,  _
                    ByVal OvrDistribution As Decimal,  _
                    ByVal DistriStatus As String,  _
                    ByVal LastCalculation As Date,  _
                    ByVal Remarks As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal OthCharges1 As Decimal,  _
                    ByVal OthCharges2 As Decimal,  _
                    ByVal LicensesFees As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal OthCharges1Rate As String,  _
                    ByVal OthCharges2Rate As Decimal,  _
                    ByVal LicenseFeeRate As String,  _
                    ByVal GSTFeeRate As Decimal,  _
                    ByVal OvrAuditorFee As Decimal,  _
                    ByVal OvrOthCharges1 As Decimal,  _
                    ByVal OvrOthCharges2 As Decimal,  _
                    ByVal OvrLicenseFee As Decimal,  _
                    ByVal OvrGSTRevCharge As Decimal,  _
                    ByVal OthCharges1BF As Decimal,  _
                    ByVal OthCharges2BF As Decimal,  _
                    ByVal LicensesFeesBF As Decimal,  _
                    ByVal GSTRevChargeBF As Decimal,  _
                    ByVal OvrBrokerageFee As Decimal,  _
                    ByVal UPMultiClassType As Short) As pBoAAAUPricingTrnSelectByCompanyByStateRow
            Dim rowpBoAAAUPricingTrnSelectByCompanyByStateRow As pBoAAAUPricingTrnSelectByCompanyByStateRow = CType(Me.NewRow,pBoAAAUPricingTrnSelectByCompanyByStateRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, UTFlag, FundCycle, qValDate, Frequency, LastValDate, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, CheckVal, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, GAVx, NAV, NAVx, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, Cash, DevMV, OthersMV, CashFX, TradeCreditor, MngtDebtor, TradeDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, MngFee, MngRebate, OneDayMngRebate, Distribution, TrusteeFee, AuditorFee, CustodianFee, OneDayCustodianFee, BrokerageFee, OneDayBrokerageFee, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, BrokerageFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, UnitCreationSettLag, UnitCancellationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, OvrDistribution, DistriStatus, LastCalculation, Remarks, KeyInDate, KeyInBy, OthCharges1, OthCharges2, LicensesFees, GSTRevCharge, OthCharges1Rate, OthCharges2Rate, LicenseFeeRate, GSTFeeRate, OvrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrLicenseFee, OvrGSTRevCharge, OthCharges1BF, OthCharges2BF, LicensesFeesBF, GSTRevChargeBF, OvrBrokerageFee, UPMultiClassType}
            rowpBoAAAUPricingTrnSelectByCompanyByStateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoAAAUPricingTrnSelectByCompanyByStateRow)
            Return rowpBoAAAUPricingTrnSelectByCompanyByStateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoAAAUPricingTrnSelectByCompanyByStateDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnSelectByCompanyByStateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoAAAUPricingTrnSelectByCompanyByStateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFundCycle = MyBase.Columns("FundCycle")
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnLastValDate = MyBase.Columns("LastValDate")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnSellPrice = MyBase.Columns("SellPrice")
            Me.columnValPrice = MyBase.Columns("ValPrice")
            Me.columnValPriceBF = MyBase.Columns("ValPriceBF")
            Me.columnValPriceB4Dist = MyBase.Columns("ValPriceB4Dist")
            Me.columnSecReturn = MyBase.Columns("SecReturn")
            Me.columnBenchReturn = MyBase.Columns("BenchReturn")
            Me.columnPriceChange = MyBase.Columns("PriceChange")
            Me.columnPriceChangeChk = MyBase.Columns("PriceChangeChk")
            Me.columnCshFXNGainBF = MyBase.Columns("CshFXNGainBF")
            Me.columnCshFXNGain = MyBase.Columns("CshFXNGain")
            Me.columnTranPnL = MyBase.Columns("TranPnL")
            Me.columnUnrealisedGains = MyBase.Columns("UnrealisedGains")
            Me.columnNAVBF = MyBase.Columns("NAVBF")
            Me.columnManJournal = MyBase.Columns("ManJournal")
            Me.columnCheckZero = MyBase.Columns("CheckZero")
            Me.columnFaceValueBF = MyBase.Columns("FaceValueBF")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnFaceValueTran = MyBase.Columns("FaceValueTran")
            Me.columnSecCostBF = MyBase.Columns("SecCostBF")
            Me.columnSecCost = MyBase.Columns("SecCost")
            Me.columnSecCostTran = MyBase.Columns("SecCostTran")
            Me.columnCheckZeroAll = MyBase.Columns("CheckZeroAll")
            Me.columnCheckTB = MyBase.Columns("CheckTB")
            Me.columnCheckBS = MyBase.Columns("CheckBS")
            Me.columnCheckBFTB = MyBase.Columns("CheckBFTB")
            Me.columnCheckVal = MyBase.Columns("CheckVal")
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnTotalUnitsBF = MyBase.Columns("TotalUnitsBF")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
            Me.columnUnitsReInvest = MyBase.Columns("UnitsReInvest")
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
            Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
            Me.columnDollarCreated = MyBase.Columns("DollarCreated")
            Me.columnDollarReinvest = MyBase.Columns("DollarReinvest")
            Me.columnDollarRedeem = MyBase.Columns("DollarRedeem")
            Me.columnDollarBonus = MyBase.Columns("DollarBonus")
            Me.columnGAV = MyBase.Columns("GAV")
            Me.columnGAVx = MyBase.Columns("GAVx")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnNAVx = MyBase.Columns("NAVx")
            Me.columnEquityLoc = MyBase.Columns("EquityLoc")
            Me.columnEquityFXN = MyBase.Columns("EquityFXN")
            Me.columnBondLoc = MyBase.Columns("BondLoc")
            Me.columnBondFXN = MyBase.Columns("BondFXN")
            Me.columnTrusts = MyBase.Columns("Trusts")
            Me.columnRepo = MyBase.Columns("Repo")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnDevMV = MyBase.Columns("DevMV")
            Me.columnOthersMV = MyBase.Columns("OthersMV")
            Me.columnCashFX = MyBase.Columns("CashFX")
            Me.columnTradeCreditor = MyBase.Columns("TradeCreditor")
            Me.columnMngtDebtor = MyBase.Columns("MngtDebtor")
            Me.columnTradeDebtor = MyBase.Columns("TradeDebtor")
            Me.columnMngtCreditor = MyBase.Columns("MngtCreditor")
            Me.columnDivAccrual = MyBase.Columns("DivAccrual")
            Me.columnDivTaxRec = MyBase.Columns("DivTaxRec")
            Me.columnOthDebtor = MyBase.Columns("OthDebtor")
            Me.columnOthCreditor = MyBase.Columns("OthCreditor")
            Me.columnProTax = MyBase.Columns("ProTax")
            Me.columnProDefTax = MyBase.Columns("ProDefTax")
            Me.columnProDistri = MyBase.Columns("ProDistri")
            Me.columnOthers = MyBase.Columns("Others")
            Me.columnSumCF = MyBase.Columns("SumCF")
            Me.columnMngFeeBF = MyBase.Columns("MngFeeBF")
            Me.columnMngRebateBF = MyBase.Columns("MngRebateBF")
            Me.columnTrusteeFeeBF = MyBase.Columns("TrusteeFeeBF")
            Me.columnAuditorFeeBF = MyBase.Columns("AuditorFeeBF")
            Me.columnCustodianFeeBF = MyBase.Columns("CustodianFeeBF")
            Me.columnBrokerageFeeBF = MyBase.Columns("BrokerageFeeBF")
            Me.columnMngFee = MyBase.Columns("MngFee")
            Me.columnMngRebate = MyBase.Columns("MngRebate")
            Me.columnOneDayMngRebate = MyBase.Columns("OneDayMngRebate")
            Me.columnDistribution = MyBase.Columns("Distribution")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnAuditorFee = MyBase.Columns("AuditorFee")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnOneDayCustodianFee = MyBase.Columns("OneDayCustodianFee")
            Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
            Me.columnOneDayBrokerageFee = MyBase.Columns("OneDayBrokerageFee")
            Me.columnTaxAllowExp = MyBase.Columns("TaxAllowExp")
            Me.columnTaxGrossIncomeChrg = MyBase.Columns("TaxGrossIncomeChrg")
            Me.columnTaxAggregrateGrossInc = MyBase.Columns("TaxAggregrateGrossInc")
            Me.columnTaxInc = MyBase.Columns("TaxInc")
            Me.columnTaxIncToday = MyBase.Columns("TaxIncToday")
            Me.columnTaxDefToday = MyBase.Columns("TaxDefToday")
            Me.columnFXDivDebtors = MyBase.Columns("FXDivDebtors")
            Me.columnFXDebtors = MyBase.Columns("FXDebtors")
            Me.columnFXCreditors = MyBase.Columns("FXCreditors")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
            Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
            Me.columnAuditorFeeAmt = MyBase.Columns("AuditorFeeAmt")
            Me.columnCustodianFeeRate = MyBase.Columns("CustodianFeeRate")
            Me.columnBrokerageFeeRate = MyBase.Columns("BrokerageFeeRate")
            Me.columnOtherFeeAmt = MyBase.Columns("OtherFeeAmt")
            Me.columnMinTrusteeFeeAmt = MyBase.Columns("MinTrusteeFeeAmt")
            Me.columnBenchmarkIndex = MyBase.Columns("BenchmarkIndex")
            Me.columnBuySellDiff = MyBase.Columns("BuySellDiff")
            Me.columnFeeCalcMethod = MyBase.Columns("FeeCalcMethod")
            Me.columnTaxCalcMethod = MyBase.Columns("TaxCalcMethod")
            Me.columnRebateMethod = MyBase.Columns("RebateMethod")
            Me.columnUnitCreationMethod = MyBase.Columns("UnitCreationMethod")
            Me.columnUnitCreationSettLag = MyBase.Columns("UnitCreationSettLag")
            Me.columnUnitCancellationSettLag = MyBase.Columns("UnitCancellationSettLag")
            Me.columnCloseFlag = MyBase.Columns("CloseFlag")
            Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
            Me.columnOvrMngFee = MyBase.Columns("OvrMngFee")
            Me.columnOvrMngRebate = MyBase.Columns("OvrMngRebate")
            Me.columnOvrTrusteeFee = MyBase.Columns("OvrTrusteeFee")
            Me.columnOvrCustodianFee = MyBase.Columns("OvrCustodianFee")
            Me.columnOvrTaxIncToday = MyBase.Columns("OvrTaxIncToday")
            Me.columnOvrTaxDefToday = MyBase.Columns("OvrTaxDefToday")
            Me.columnOvrDistribution = MyBase.Columns("OvrDistribution")
            Me.columnDistriStatus = MyBase.Columns("DistriStatus")
            Me.columnLastCalculation = MyBase.Columns("LastCalculation")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnOthCharges1 = MyBase.Columns("OthCharges1")
            Me.columnOthCharges2 = MyBase.Columns("OthCharges2")
            Me.columnLicensesFees = MyBase.Columns("LicensesFees")
            Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
            Me.columnOthCharges1Rate = MyBase.Columns("OthCharges1Rate")
            Me.columnOthCharges2Rate = MyBase.Columns("OthCharges2Rate")
            Me.columnLicenseFeeRate = MyBase.Columns("LicenseFeeRate")
            Me.columnGSTFeeRate = MyBase.Columns("GSTFeeRate")
            Me.columnOvrAuditorFee = MyBase.Columns("OvrAuditorFee")
            Me.columnOvrOthCharges1 = MyBase.Columns("OvrOthCharges1")
            Me.columnOvrOthCharges2 = MyBase.Columns("OvrOthCharges2")
            Me.columnOvrLicenseFee = MyBase.Columns("OvrLicenseFee")
            Me.columnOvrGSTRevCharge = MyBase.Columns("OvrGSTRevCharge")
            Me.columnOthCharges1BF = MyBase.Columns("OthCharges1BF")
            Me.columnOthCharges2BF = MyBase.Columns("OthCharges2BF")
            Me.columnLicensesFeesBF = MyBase.Columns("LicensesFeesBF")
            Me.columnGSTRevChargeBF = MyBase.Columns("GSTRevChargeBF")
            Me.columnOvrBrokerageFee = MyBase.Columns("OvrBrokerageFee")
            Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
        End Sub
        
    End Class
    
End Class
End Namespace
