Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptPriceStandeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spRptPriceStandeeRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spRptPriceStandeeRowDeleted As spRptPriceStandeeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddspRptPriceStandeeRow(ByVal row As spRptPriceStandeeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspRptPriceStandeeRow( _
                    ByVal qFundCode As String,  _
                    ByVal FundPrefix As String,  _
                    ByVal FundPrefixMap As String,  _
                    ByVal FundName As String,  _
                    ByVal FundDesc As String,  _
                    ByVal BNDSource As Short,  _
                    ByVal EQTSource As Short,  _
                    ByVal FXSource As Short,  _
                    ByVal FundCurrency As String,  _
                    ByVal PaymentEntityLoc As String,  _
                    ByVal PaymentEntityFor As String,  _
                    ByVal ForeignLiquidityCurr As String,  _
                    ByVal qManagerCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal ADI As String,  _
                    ByVal ADINo As String,  _
                    ByVal EqtMonitorFlag As Short,  _
                    ByVal BndMonitorFlag As Short,  _
                    ByVal FundPaidUpCapital As Double,  _
                    ByVal MgsFlag As Short,  _
                    ByVal qCDSAcc As String,  _
                    ByVal FinanceYrStart As Date,  _
                    ByVal FinanceYrEnd As Date,  _
                    ByVal NomFinanceYrEnd As Date,  _
                    ByVal PlaceFlag As Short,  _
                    ByVal qCshCPGroup As String,  _
                    ByVal MaxTenor As Integer,  _
                    ByVal SMFIslamic As Short,  _
                    ByVal LimitGrp As Short,  _
                    ByVal PrintPageFlag As Short,  _
                    ByVal _7DLimit As Double,  _
                    ByVal _31DLimit As Double,  _
                    ByVal CreditLimit As Short,  _
                    ByVal qFundType As Short,  _
                    ByVal BndInLimit As Double,  _
                    ByVal Inactive As Short,  _
                    ByVal qCompanyID As String,  _
                    ByVal FundSortIndex As Integer,  _
                    ByVal SpecialValuation As Short,  _
                    ByVal ManagementFee As String,  _
                    ByVal TrusteeFee As String,  _
                    ByVal ForeignFlag As Short,  _
                    ByVal UTFlag As Short,  _
                    ByVal FG1 As String,  _
                    ByVal FG2 As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal Address As String,  _
                    ByVal qCity As String,  _
                    ByVal PostCode As String,  _
                    ByVal qState As String,  _
                    ByVal qCountry As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal IC As String,  _
                    ByVal KWSPCode As String,  _
                    ByVal qIndexBenchmark As String,  _
                    ByVal qIndexBenchmarkPlus As Double,  _
                    ByVal StampDutyFlag As Integer,  _
                    ByVal Islamic As Integer,  _
                    ByVal ValuationMethod As Integer,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qModalCode As String,  _
                    ByVal BondProcess As Integer,  _
                    ByVal ExtBnkAcc As String,  _
                    ByVal PayMgtFeeFlag As Integer,  _
                    ByVal PayOthFeeFlag As Integer,  _
                    ByVal HiddenName1 As String,  _
                    ByVal HiddenName2 As String,  _
                    ByVal HiddenAdd1 As String,  _
                    ByVal HiddenAdd2 As String,  _
                    ByVal HiddenAdd3 As String,  _
                    ByVal UPCapSettLeg As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal ExpFlag As Boolean,  _
                    ByVal MonitorFlag As Short,  _
                    ByVal RollEOYFlag As Short,  _
                    ByVal UPMultiClassType As Short,  _
                    ByVal qFundCode1 As String,  _
                    ByVal FundCategory As String,  _
                    ByVal IcssGroup As String,  _
                    ByVal Internal As String,  _
                    ByVal LipperCode As String,  _
                    ByVal Purpose As String,  _
                    ByVal ValuationFundGrp As String,  _
                    ByVal ClientType As String,  _
                    ByVal ClientRegion As String,  _
                    ByVal FundServiceChg As String,  _
                    ByVal SkipAmortAccre As Integer,  _
                    ByVal qValDate As Date,  _
                    ByVal qFundCode2 As String,  _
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
                    ByVal NAV As Decimal,  _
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
                    ByVal MngFee As Decimal,  _
                    ByVal MngRebate As Decimal,  _
                    ByVal TrusteeFee1 As Decimal,  _
                    ByVal AuditorFee As Decimal,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal BrokerageFee As Decimal,  _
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
                    ByVal CloseFlag As String,  _
                    ByVal PubPriceRnding As Integer,  _
                    ByVal OvrMngFee As Decimal,  _
                    ByVal OvrMngRebate As Decimal,  _
                    ByVal OvrTrusteeFee As Decimal,  _
                    ByVal OvrCustodianFee As Decimal,  _
                    ByVal OvrTaxIncToday As Decimal,  _
                    ByVal OvrTaxDefToday As Decimal,  _
                    ByVal DistriStatus As String,  _
                    ByVal Cycle2Date As Date,  _
                    ByVal FundServiceChg1 As String,  _
                    ByVal MngFeeRateC As String) As spRptPriceStandeeRow
            Dim rowspRptPriceStandeeRow As spRptPriceStandeeRow = CType(Me.NewRow,spRptPriceStandeeRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FundPrefixMap, FundName, FundDesc, BNDSource, EQTSource, FXSource, FundCurrency, PaymentEntityLoc, PaymentEntityFor, ForeignLiquidityCurr, qManagerCode, qCPCode, ADI, ADINo, EqtMonitorFlag, BndMonitorFlag, FundPaidUpCapital, MgsFlag, qCDSAcc, FinanceYrStart, FinanceYrEnd, NomFinanceYrEnd, PlaceFlag, qCshCPGroup, MaxTenor, SMFIslamic, LimitGrp, PrintPageFlag, _7DLimit, _31DLimit, CreditLimit, qFundType, BndInLimit, Inactive, qCompanyID, FundSortIndex, SpecialValuation, ManagementFee, TrusteeFee, ForeignFlag, UTFlag, FG1, FG2, ContactPerson, Address, qCity, PostCode, qState, qCountry, Email, Website, Tel, Fax, IC, KWSPCode, qIndexBenchmark, qIndexBenchmarkPlus, StampDutyFlag, Islamic, ValuationMethod, FundCycle, qModalCode, BondProcess, ExtBnkAcc, PayMgtFeeFlag, PayOthFeeFlag, HiddenName1, HiddenName2, HiddenAdd1, HiddenAdd2, HiddenAdd3, UPCapSettLeg, KeyInDate, KeyInBy, ExpFlag, MonitorFlag, RollEOYFlag, UPMultiClassType, qFundCode1, FundCategory, IcssGroup, Internal, LipperCode, Purpose, ValuationFundGrp, ClientType, ClientRegion, FundServiceChg, SkipAmortAccre, qValDate, qFundCode2, LastValDate, Frequency, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, NAV, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, DevMV, OthersMV, Cash, CashFX, TradeDebtor, TradeCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, MngFee, MngRebate, TrusteeFee1, AuditorFee, CustodianFee, BrokerageFee, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, BrokerageFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, UnitCreationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, DistriStatus, Cycle2Date, FundServiceChg1, MngFeeRateC}
            rowspRptPriceStandeeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspRptPriceStandeeRow)
            Return rowspRptPriceStandeeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spRptPriceStandeeDataTable = CType(MyBase.Clone,spRptPriceStandeeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spRptPriceStandeeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundPrefix = MyBase.Columns("FundPrefix")
            Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnFundDesc = MyBase.Columns("FundDesc")
            Me.columnBNDSource = MyBase.Columns("BNDSource")
            Me.columnEQTSource = MyBase.Columns("EQTSource")
            Me.columnFXSource = MyBase.Columns("FXSource")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
            Me.columnPaymentEntityFor = MyBase.Columns("PaymentEntityFor")
            Me.columnForeignLiquidityCurr = MyBase.Columns("ForeignLiquidityCurr")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnADI = MyBase.Columns("ADI")
            Me.columnADINo = MyBase.Columns("ADINo")
            Me.columnEqtMonitorFlag = MyBase.Columns("EqtMonitorFlag")
            Me.columnBndMonitorFlag = MyBase.Columns("BndMonitorFlag")
            Me.columnFundPaidUpCapital = MyBase.Columns("FundPaidUpCapital")
            Me.columnMgsFlag = MyBase.Columns("MgsFlag")
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnFinanceYrStart = MyBase.Columns("FinanceYrStart")
            Me.columnFinanceYrEnd = MyBase.Columns("FinanceYrEnd")
            Me.columnNomFinanceYrEnd = MyBase.Columns("NomFinanceYrEnd")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnqCshCPGroup = MyBase.Columns("qCshCPGroup")
            Me.columnMaxTenor = MyBase.Columns("MaxTenor")
            Me.columnSMFIslamic = MyBase.Columns("SMFIslamic")
            Me.columnLimitGrp = MyBase.Columns("LimitGrp")
            Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
            Me.column7DLimit = MyBase.Columns("7DLimit")
            Me.column31DLimit = MyBase.Columns("31DLimit")
            Me.columnCreditLimit = MyBase.Columns("CreditLimit")
            Me.columnqFundType = MyBase.Columns("qFundType")
            Me.columnBndInLimit = MyBase.Columns("BndInLimit")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnFundSortIndex = MyBase.Columns("FundSortIndex")
            Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
            Me.columnManagementFee = MyBase.Columns("ManagementFee")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFG1 = MyBase.Columns("FG1")
            Me.columnFG2 = MyBase.Columns("FG2")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnqCity = MyBase.Columns("qCity")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnqState = MyBase.Columns("qState")
            Me.columnqCountry = MyBase.Columns("qCountry")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnIC = MyBase.Columns("IC")
            Me.columnKWSPCode = MyBase.Columns("KWSPCode")
            Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
            Me.columnqIndexBenchmarkPlus = MyBase.Columns("qIndexBenchmarkPlus")
            Me.columnStampDutyFlag = MyBase.Columns("StampDutyFlag")
            Me.columnIslamic = MyBase.Columns("Islamic")
            Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
            Me.columnFundCycle = MyBase.Columns("FundCycle")
            Me.columnqModalCode = MyBase.Columns("qModalCode")
            Me.columnBondProcess = MyBase.Columns("BondProcess")
            Me.columnExtBnkAcc = MyBase.Columns("ExtBnkAcc")
            Me.columnPayMgtFeeFlag = MyBase.Columns("PayMgtFeeFlag")
            Me.columnPayOthFeeFlag = MyBase.Columns("PayOthFeeFlag")
            Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
            Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
            Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
            Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
            Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
            Me.columnUPCapSettLeg = MyBase.Columns("UPCapSettLeg")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnExpFlag = MyBase.Columns("ExpFlag")
            Me.columnMonitorFlag = MyBase.Columns("MonitorFlag")
            Me.columnRollEOYFlag = MyBase.Columns("RollEOYFlag")
            Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
            Me.columnqFundCode1 = MyBase.Columns("qFundCode1")
            Me.columnFundCategory = MyBase.Columns("FundCategory")
            Me.columnIcssGroup = MyBase.Columns("IcssGroup")
            Me.columnInternal = MyBase.Columns("Internal")
            Me.columnLipperCode = MyBase.Columns("LipperCode")
            Me.columnPurpose = MyBase.Columns("Purpose")
            Me.columnValuationFundGrp = MyBase.Columns("ValuationFundGrp")
            Me.columnClientType = MyBase.Columns("ClientType")
            Me.columnClientRegion = MyBase.Columns("ClientRegion")
            Me.columnFundServiceChg = MyBase.Columns("FundServiceChg")
            Me.columnSkipAmortAccre = MyBase.Columns("SkipAmortAccre")
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqFundCode2 = MyBase.Columns("qFundCode2")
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
            Me.columnNAV = MyBase.Columns("NAV")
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
            Me.columnMngFee = MyBase.Columns("MngFee")
            Me.columnMngRebate = MyBase.Columns("MngRebate")
            Me.columnTrusteeFee1 = MyBase.Columns("TrusteeFee1")
            Me.columnAuditorFee = MyBase.Columns("AuditorFee")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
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
            Me.columnCloseFlag = MyBase.Columns("CloseFlag")
            Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
            Me.columnOvrMngFee = MyBase.Columns("OvrMngFee")
            Me.columnOvrMngRebate = MyBase.Columns("OvrMngRebate")
            Me.columnOvrTrusteeFee = MyBase.Columns("OvrTrusteeFee")
            Me.columnOvrCustodianFee = MyBase.Columns("OvrCustodianFee")
            Me.columnOvrTaxIncToday = MyBase.Columns("OvrTaxIncToday")
            Me.columnOvrTaxDefToday = MyBase.Columns("OvrTaxDefToday")
            Me.columnDistriStatus = MyBase.Columns("DistriStatus")
            Me.columnCycle2Date = MyBase.Columns("Cycle2Date")
            Me.columnFundServiceChg1 = MyBase.Columns("FundServiceChg1")
            Me.columnMngFeeRateC = MyBase.Columns("MngFeeRateC")
        End Sub
        
    End Class
    
End Class
End Namespace
