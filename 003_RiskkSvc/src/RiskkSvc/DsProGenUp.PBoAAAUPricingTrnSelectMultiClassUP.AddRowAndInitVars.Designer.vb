Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectMultiClassUPRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectMultiClassUPRowDeleted As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoAAAUPricingTrnSelectMultiClassUPRow(ByVal row As pBoAAAUPricingTrnSelectMultiClassUPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoAAAUPricingTrnSelectMultiClassUPRow( _
                    ByVal FundName As String,  _
                    ByVal UTFlag As Short,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qValDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal LastValDate As Date,  _
                    ByVal Frequency As Integer,  _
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
                    ByVal DevMV As Decimal,  _
                    ByVal OthersMV As Decimal,  _
                    ByVal Cash As Decimal,  _
                    ByVal CashFX As Decimal,  _
                    ByVal TradeDebtor As Decimal,  _
                    ByVal TradeCreditor As Decimal,  _
                    ByVal MngtDebtor As Decimal,  _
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
                    ByVal OthCharges1BF As Decimal,  _
                    ByVal OthCharges2BF As Decimal,  _
                    ByVal LicensesFeesBF As Decimal,  _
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
                    ByVal OthCharges1 As Decimal,  _
                    ByVal OthCharges2 As Decimal,  _
                    ByVal LicensesFees As Decimal,  _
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
                    ByVal MngFeeRate As Decimal,  _
                    ByVal TrusteeFeeRate As Decimal,  _
                    ByVal AuditorFeeAmt As Decimal,  _
                    ByVal CustodianFeeRate As Decimal,  _
                    ByVal BrokerageFeeRate As Decimal,  _
                    ByVal OthCharges1Rate As Decimal,  _
                    ByVal OthCharges2Rate As Decimal,  _
                    ByVal LicenseFeeRate As Decimal,  _
                    ByVal GSTFeeRate As Decimal,  _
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
                    ByVal OvrAuditorFee As Decimal,  _
                    ByVal OvrOthCharges1 As Decimal,  _
                    ByVal OvrOthCharges2 As Decimal,  _
                    ByVal OvrLicenseFee As Decimal,  _
                    ByVal OvrBrokerageFee As Decimal,  _
                    ByVal DistriStatus As String,  _
                    ByVal ExtFlag As Short,  _
                    ByVal LastCalculation As Date,  _
                    ByVal Remarks As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal UPMultiClassType As Short,  _
                    ByVal BaseFundCode As String,  _
                    ByVal qFundCode1 As String,  _
                    ByVal NAVAdj As Decimal,  _
                    ByVal GSTRevChargeBF As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal OvrGSTRevCharge As Decimal,  _
                    ByVal OvrBuyPrice As Decimal,  _
                    ByVal GSTFlagMngFee As Boolean,  _
                    ByVal GSTFlagTrusteeFee As Boolean,  _
                    ByVal GSTFlagCustodianFee As Boolean,  _
                    ByVal GSTFlagAuditorFee As Boolean,  _
                    ByVal GSTFlagOthCharges1 As Boolean,  _
                    ByVal GSTFlagOthCharges2 As Boolean,  _
                    ByVal GSTFlagLicenseFee As Boolean,  _
                    ByVal GSTFlagBrokerageFee As Boolean,  _
                    ByVal CalcFlag As Boolean,  _
                    ByVal RefFundCode As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal UnitRatio As Double,  _
                    ByVal ExchgRate As Double,  _
                    ByVal UPMethod As Short,  _
                    ByVal CheckVal As Integer,  _
                    ByVal GrossPerfFeePrice As Decimal,  _
                    ByVal HWM As Decimal,  _
                    ByVal PerfFeeBF As Decimal,  _
                    ByVal PerfFee As Decimal,  _
                    ByVal GSTMngFee As Decimal,  _
                    ByVal GSTTrusteeFee As Decimal,  _
                    ByVal GSTAuditorFee As Decimal,  _
                    ByVal GSTCustodianFee As Decimal,  _
                    ByVal GSTBrokerageFee As Decimal,  _
                    ByVal GSTOthCharges1 As Decimal,  _
                    ByVal GSTOthCharges2 As Decimal,  _
                    ByVal GSTLicensesFees As Decimal,  _
                    ByVal GSTPerfFee As Decimal,  _
                    ByVal CustodianFeeAmt As Decimal,  _
                    ByVal PerfFeeRate As Decimal,  _
                    ByVal OvrPerfFee As Decimal,  _
                    ByVal GSTFlagPerfFee As Boolean,  _
                    ByVal BaseCurNAV As Double) As pBoAAAUPricingTrnSelectMultiClassUPRow
            Dim rowpBoAAAUPricingTrnSelectMultiClassUPRow As pBoAAAUPricingTrnSelectMultiClassUPRow = CType(Me.NewRow,pBoAAAUPricingTrnSelectMultiClassUPRow)
            Dim columnValuesArray() As Object = New Object() {FundName, UTFlag, FundCycle, qValDate, qFundCode, LastValDate, Frequency, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, GAVx, NAV, NAVx, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, DevMV, OthersMV, Cash, CashFX, TradeDebtor, TradeCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, OthCharges1BF, OthCharges2BF, LicensesFeesBF, MngFee, MngRebate, OneDayMngRebate, Distribution, TrusteeFee, AuditorFee, CustodianFee, OneDayCustodianFee, BrokerageFee, OneDayBrokerageFee, OthCharges1, OthCharges2, LicensesFees, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, BrokerageFeeRate, OthCharges1Rate, OthCharges2Rate, LicenseFeeRate, GSTFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, UnitCreationSettLag, UnitCancellationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, OvrDistribution, OvrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrLicenseFee, OvrBrokerageFee, DistriStatus, ExtFlag, LastCalculation, Remarks, KeyInDate, KeyInBy, UPMultiClassType, BaseFundCode, qFundCode1, NAVAdj, GSTRevChargeBF, GSTRevCharge, OvrGSTRevCharge, OvrBuyPrice, GSTFlagMngFee, GSTFlagTrusteeFee, GSTFlagCustodianFee, GSTFlagAuditorFee, GSTFlagOthCharges1, GSTFlagOthCharges2, GSTFlagLicenseFee, GSTFlagBrokerageFee, CalcFlag, RefFundCode, qCurrencyCode, UnitRatio, ExchgRate, UPMethod, CheckVal, GrossPerfFeePrice, HWM, PerfFeeBF, PerfFee, GSTMngFee, GSTTrusteeFee, GSTAuditorFee, GSTCustodianFee, GSTBrokerageFee, GSTOthCharges1, GSTOthCharges2, GSTLicensesFees, GSTPerfFee, CustodianFeeAmt, PerfFeeRate, OvrPerfFee, GSTFlagPerfFee, BaseCurNAV}
            rowpBoAAAUPricingTrnSelectMultiClassUPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoAAAUPricingTrnSelectMultiClassUPRow)
            Return rowpBoAAAUPricingTrnSelectMultiClassUPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pBoAAAUPricingTrnSelectMultiClassUPDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnSelectMultiClassUPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoAAAUPricingTrnSelectMultiClassUPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFundCycle = MyBase.Columns("FundCycle")
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnLastValDate = MyBase.Columns("LastValDate")
            Me.columnFrequency = MyBase.Columns("Frequency")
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
            Me.columnDevMV = MyBase.Columns("DevMV")
            Me.columnOthersMV = MyBase.Columns("OthersMV")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnCashFX = MyBase.Columns("CashFX")
            Me.columnTradeDebtor = MyBase.Columns("TradeDebtor")
            Me.columnTradeCreditor = MyBase.Columns("TradeCreditor")
            Me.columnMngtDebtor = MyBase.Columns("MngtDebtor")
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
            Me.columnOthCharges1BF = MyBase.Columns("OthCharges1BF")
            Me.columnOthCharges2BF = MyBase.Columns("OthCharges2BF")
            Me.columnLicensesFeesBF = MyBase.Columns("LicensesFeesBF")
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
            Me.columnOthCharges1 = MyBase.Columns("OthCharges1")
            Me.columnOthCharges2 = MyBase.Columns("OthCharges2")
            Me.columnLicensesFees = MyBase.Columns("LicensesFees")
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
            Me.columnOthCharges1Rate = MyBase.Columns("OthCharges1Rate")
            Me.columnOthCharges2Rate = MyBase.Columns("OthCharges2Rate")
            Me.columnLicenseFeeRate = MyBase.Columns("LicenseFeeRate")
            Me.columnGSTFeeRate = MyBase.Columns("GSTFeeRate")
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
            Me.columnOvrAuditorFee = MyBase.Columns("OvrAuditorFee")
            Me.columnOvrOthCharges1 = MyBase.Columns("OvrOthCharges1")
            Me.columnOvrOthCharges2 = MyBase.Columns("OvrOthCharges2")
            Me.columnOvrLicenseFee = MyBase.Columns("OvrLicenseFee")
            Me.columnOvrBrokerageFee = MyBase.Columns("OvrBrokerageFee")
            Me.columnDistriStatus = MyBase.Columns("DistriStatus")
            Me.columnExtFlag = MyBase.Columns("ExtFlag")
            Me.columnLastCalculation = MyBase.Columns("LastCalculation")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
            Me.columnBaseFundCode = MyBase.Columns("BaseFundCode")
            Me.columnqFundCode1 = MyBase.Columns("qFundCode1")
            Me.columnNAVAdj = MyBase.Columns("NAVAdj")
            Me.columnGSTRevChargeBF = MyBase.Columns("GSTRevChargeBF")
            Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
            Me.columnOvrGSTRevCharge = MyBase.Columns("OvrGSTRevCharge")
            Me.columnOvrBuyPrice = MyBase.Columns("OvrBuyPrice")
            Me.columnGSTFlagMngFee = MyBase.Columns("GSTFlagMngFee")
            Me.columnGSTFlagTrusteeFee = MyBase.Columns("GSTFlagTrusteeFee")
            Me.columnGSTFlagCustodianFee = MyBase.Columns("GSTFlagCustodianFee")
            Me.columnGSTFlagAuditorFee = MyBase.Columns("GSTFlagAuditorFee")
            Me.columnGSTFlagOthCharges1 = MyBase.Columns("GSTFlagOthCharges1")
            Me.columnGSTFlagOthCharges2 = MyBase.Columns("GSTFlagOthCharges2")
            Me.columnGSTFlagLicenseFee = MyBase.Columns("GSTFlagLicenseFee")
            Me.columnGSTFlagBrokerageFee = MyBase.Columns("GSTFlagBrokerageFee")
            Me.columnCalcFlag = MyBase.Columns("CalcFlag")
            Me.columnRefFundCode = MyBase.Columns("RefFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnUnitRatio = MyBase.Columns("UnitRatio")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnUPMethod = MyBase.Columns("UPMethod")
            Me.columnCheckVal = MyBase.Columns("CheckVal")
            Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
            Me.columnHWM = MyBase.Columns("HWM")
            Me.columnPerfFeeBF = MyBase.Columns("PerfFeeBF")
            Me.columnPerfFee = MyBase.Columns("PerfFee")
            Me.columnGSTMngFee = MyBase.Columns("GSTMngFee")
            Me.columnGSTTrusteeFee = MyBase.Columns("GSTTrusteeFee")
            Me.columnGSTAuditorFee = MyBase.Columns("GSTAuditorFee")
            Me.columnGSTCustodianFee = MyBase.Columns("GSTCustodianFee")
            Me.columnGSTBrokerageFee = MyBase.Columns("GSTBrokerageFee")
            Me.columnGSTOthCharges1 = MyBase.Columns("GSTOthCharges1")
            Me.columnGSTOthCharges2 = MyBase.Columns("GSTOthCharges2")
            Me.columnGSTLicensesFees = MyBase.Columns("GSTLicensesFees")
            Me.columnGSTPerfFee = MyBase.Columns("GSTPerfFee")
            Me.columnCustodianFeeAmt = MyBase.Columns("CustodianFeeAmt")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnOvrPerfFee = MyBase.Columns("OvrPerfFee")
            Me.columnGSTFlagPerfFee = MyBase.Columns("GSTFlagPerfFee")
            Me.columnBaseCurNAV = MyBase.Columns("BaseCurNAV")
        End Sub
        
    End Class
    
End Class
End Namespace
