Namespace RiskkSvc.DsProGenUpTableAdapters

    Partial Public Class BoAAAUPricingTrnTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "BoAAAUPricingTrn"
            tableMapping.ColumnMappings.Add("qValDate", "qValDate")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("LastValDate", "LastValDate")
            tableMapping.ColumnMappings.Add("Frequency", "Frequency")
            tableMapping.ColumnMappings.Add("BuyPrice", "BuyPrice")
            tableMapping.ColumnMappings.Add("SellPrice", "SellPrice")
            tableMapping.ColumnMappings.Add("ValPrice", "ValPrice")
            tableMapping.ColumnMappings.Add("ValPriceBF", "ValPriceBF")
            tableMapping.ColumnMappings.Add("ValPriceB4Dist", "ValPriceB4Dist")
            tableMapping.ColumnMappings.Add("GrossPerfFeePrice", "GrossPerfFeePrice")
            tableMapping.ColumnMappings.Add("HWM", "HWM")
            tableMapping.ColumnMappings.Add("SecReturn", "SecReturn")
            tableMapping.ColumnMappings.Add("BenchReturn", "BenchReturn")
            tableMapping.ColumnMappings.Add("PriceChange", "PriceChange")
            tableMapping.ColumnMappings.Add("PriceChangeChk", "PriceChangeChk")
            tableMapping.ColumnMappings.Add("CshFXNGainBF", "CshFXNGainBF")
            tableMapping.ColumnMappings.Add("CshFXNGain", "CshFXNGain")
            tableMapping.ColumnMappings.Add("TranPnL", "TranPnL")
            tableMapping.ColumnMappings.Add("UnrealisedGains", "UnrealisedGains")
            tableMapping.ColumnMappings.Add("NAVBF", "NAVBF")
            tableMapping.ColumnMappings.Add("ManJournal", "ManJournal")
            tableMapping.ColumnMappings.Add("CheckZero", "CheckZero")
            tableMapping.ColumnMappings.Add("FaceValueBF", "FaceValueBF")
            tableMapping.ColumnMappings.Add("FaceValue", "FaceValue")
            tableMapping.ColumnMappings.Add("FaceValueTran", "FaceValueTran")
            tableMapping.ColumnMappings.Add("SecCostBF", "SecCostBF")
            tableMapping.ColumnMappings.Add("SecCost", "SecCost")
            tableMapping.ColumnMappings.Add("SecCostTran", "SecCostTran")
            tableMapping.ColumnMappings.Add("CheckZeroAll", "CheckZeroAll")
            tableMapping.ColumnMappings.Add("CheckTB", "CheckTB")
            tableMapping.ColumnMappings.Add("CheckBS", "CheckBS")
            tableMapping.ColumnMappings.Add("CheckBFTB", "CheckBFTB")
            tableMapping.ColumnMappings.Add("CheckVal", "CheckVal")
            tableMapping.ColumnMappings.Add("TotalUnits", "TotalUnits")
            tableMapping.ColumnMappings.Add("TotalUnitsBF", "TotalUnitsBF")
            tableMapping.ColumnMappings.Add("UnitsCreated", "UnitsCreated")
            tableMapping.ColumnMappings.Add("UnitsReInvest", "UnitsReInvest")
            tableMapping.ColumnMappings.Add("UnitsRedeem", "UnitsRedeem")
            tableMapping.ColumnMappings.Add("UnitsBonus", "UnitsBonus")
            tableMapping.ColumnMappings.Add("DollarCreated", "DollarCreated")
            tableMapping.ColumnMappings.Add("DollarReinvest", "DollarReinvest")
            tableMapping.ColumnMappings.Add("DollarRedeem", "DollarRedeem")
            tableMapping.ColumnMappings.Add("DollarBonus", "DollarBonus")
            tableMapping.ColumnMappings.Add("GAV", "GAV")
            tableMapping.ColumnMappings.Add("GAVx", "GAVx")
            tableMapping.ColumnMappings.Add("NAV", "NAV")
            tableMapping.ColumnMappings.Add("NAVx", "NAVx")
            tableMapping.ColumnMappings.Add("NAVAdj", "NAVAdj")
            tableMapping.ColumnMappings.Add("EquityLoc", "EquityLoc")
            tableMapping.ColumnMappings.Add("EquityFXN", "EquityFXN")
            tableMapping.ColumnMappings.Add("BondLoc", "BondLoc")
            tableMapping.ColumnMappings.Add("BondFXN", "BondFXN")
            tableMapping.ColumnMappings.Add("Trusts", "Trusts")
            tableMapping.ColumnMappings.Add("Repo", "Repo")
            tableMapping.ColumnMappings.Add("DevMV", "DevMV")
            tableMapping.ColumnMappings.Add("OthersMV", "OthersMV")
            tableMapping.ColumnMappings.Add("Cash", "Cash")
            tableMapping.ColumnMappings.Add("CashFX", "CashFX")
            tableMapping.ColumnMappings.Add("TradeDebtor", "TradeDebtor")
            tableMapping.ColumnMappings.Add("TradeCreditor", "TradeCreditor")
            tableMapping.ColumnMappings.Add("MngtDebtor", "MngtDebtor")
            tableMapping.ColumnMappings.Add("MngtCreditor", "MngtCreditor")
            tableMapping.ColumnMappings.Add("DivAccrual", "DivAccrual")
            tableMapping.ColumnMappings.Add("DivTaxRec", "DivTaxRec")
            tableMapping.ColumnMappings.Add("OthDebtor", "OthDebtor")
            tableMapping.ColumnMappings.Add("OthCreditor", "OthCreditor")
            tableMapping.ColumnMappings.Add("ProTax", "ProTax")
            tableMapping.ColumnMappings.Add("ProDefTax", "ProDefTax")
            tableMapping.ColumnMappings.Add("ProDistri", "ProDistri")
            tableMapping.ColumnMappings.Add("Others", "Others")
            tableMapping.ColumnMappings.Add("SumCF", "SumCF")
            tableMapping.ColumnMappings.Add("MngFeeBF", "MngFeeBF")
            tableMapping.ColumnMappings.Add("MngRebateBF", "MngRebateBF")
            tableMapping.ColumnMappings.Add("TrusteeFeeBF", "TrusteeFeeBF")
            tableMapping.ColumnMappings.Add("AuditorFeeBF", "AuditorFeeBF")
            tableMapping.ColumnMappings.Add("CustodianFeeBF", "CustodianFeeBF")
            tableMapping.ColumnMappings.Add("BrokerageFeeBF", "BrokerageFeeBF")
            tableMapping.ColumnMappings.Add("OthCharges1BF", "OthCharges1BF")
            tableMapping.ColumnMappings.Add("OthCharges2BF", "OthCharges2BF")
            tableMapping.ColumnMappings.Add("LicensesFeesBF", "LicensesFeesBF")
            tableMapping.ColumnMappings.Add("PerfFeeBF", "PerfFeeBF")
            tableMapping.ColumnMappings.Add("GSTRevChargeBF", "GSTRevChargeBF")
            tableMapping.ColumnMappings.Add("MngFee", "MngFee")
            tableMapping.ColumnMappings.Add("MngRebate", "MngRebate")
            tableMapping.ColumnMappings.Add("OneDayMngRebate", "OneDayMngRebate")
            tableMapping.ColumnMappings.Add("Distribution", "Distribution")
            tableMapping.ColumnMappings.Add("TrusteeFee", "TrusteeFee")
            tableMapping.ColumnMappings.Add("AuditorFee", "AuditorFee")
            tableMapping.ColumnMappings.Add("CustodianFee", "CustodianFee")
            tableMapping.ColumnMappings.Add("OneDayCustodianFee", "OneDayCustodianFee")
            tableMapping.ColumnMappings.Add("BrokerageFee", "BrokerageFee")
            tableMapping.ColumnMappings.Add("OneDayBrokerageFee", "OneDayBrokerageFee")
            tableMapping.ColumnMappings.Add("OthCharges1", "OthCharges1")
            tableMapping.ColumnMappings.Add("OthCharges2", "OthCharges2")
            tableMapping.ColumnMappings.Add("LicensesFees", "LicensesFees")
            tableMapping.ColumnMappings.Add("PerfFee", "PerfFee")
            tableMapping.ColumnMappings.Add("PerfFeeC", "PerfFeeC")
            tableMapping.ColumnMappings.Add("GSTRevCharge", "GSTRevCharge")
            tableMapping.ColumnMappings.Add("GSTMngFee", "GSTMngFee")
            tableMapping.ColumnMappings.Add("GSTTrusteeFee", "GSTTrusteeFee")
            tableMapping.ColumnMappings.Add("GSTAuditorFee", "GSTAuditorFee")
            tableMapping.ColumnMappings.Add("GSTCustodianFee", "GSTCustodianFee")
            tableMapping.ColumnMappings.Add("GSTBrokerageFee", "GSTBrokerageFee")
            tableMapping.ColumnMappings.Add("GSTOthCharges1", "GSTOthCharges1")
            tableMapping.ColumnMappings.Add("GSTOthCharges2", "GSTOthCharges2")
            tableMapping.ColumnMappings.Add("GSTLicensesFees", "GSTLicensesFees")
            tableMapping.ColumnMappings.Add("GSTPerfFee", "GSTPerfFee")
            tableMapping.ColumnMappings.Add("GSTPerfFeeC", "GSTPerfFeeC")
            tableMapping.ColumnMappings.Add("TaxAllowExp", "TaxAllowExp")
            tableMapping.ColumnMappings.Add("TaxGrossIncomeChrg", "TaxGrossIncomeChrg")
            tableMapping.ColumnMappings.Add("TaxAggregrateGrossInc", "TaxAggregrateGrossInc")
            tableMapping.ColumnMappings.Add("TaxInc", "TaxInc")
            tableMapping.ColumnMappings.Add("TaxIncToday", "TaxIncToday")
            tableMapping.ColumnMappings.Add("TaxDefToday", "TaxDefToday")
            tableMapping.ColumnMappings.Add("FXDivDebtors", "FXDivDebtors")
            tableMapping.ColumnMappings.Add("FXDebtors", "FXDebtors")
            tableMapping.ColumnMappings.Add("FXCreditors", "FXCreditors")
            tableMapping.ColumnMappings.Add("TaxRate", "TaxRate")
            tableMapping.ColumnMappings.Add("MngFeeRate", "MngFeeRate")
            tableMapping.ColumnMappings.Add("TrusteeFeeRate", "TrusteeFeeRate")
            tableMapping.ColumnMappings.Add("AuditorFeeAmt", "AuditorFeeAmt")
            tableMapping.ColumnMappings.Add("CustodianFeeRate", "CustodianFeeRate")
            tableMapping.ColumnMappings.Add("CustodianFeeAmt", "CustodianFeeAmt")
            tableMapping.ColumnMappings.Add("BrokerageFeeRate", "BrokerageFeeRate")
            tableMapping.ColumnMappings.Add("OthCharges1Rate", "OthCharges1Rate")
            tableMapping.ColumnMappings.Add("OthCharges2Rate", "OthCharges2Rate")
            tableMapping.ColumnMappings.Add("LicenseFeeRate", "LicenseFeeRate")
            tableMapping.ColumnMappings.Add("PerfFeeRate", "PerfFeeRate")
            tableMapping.ColumnMappings.Add("HurdleRate", "HurdleRate")
            tableMapping.ColumnMappings.Add("GSTFeeRate", "GSTFeeRate")
            tableMapping.ColumnMappings.Add("OtherFeeAmt", "OtherFeeAmt")
            tableMapping.ColumnMappings.Add("MinTrusteeFeeAmt", "MinTrusteeFeeAmt")
            tableMapping.ColumnMappings.Add("BenchmarkIndex", "BenchmarkIndex")
            tableMapping.ColumnMappings.Add("BuySellDiff", "BuySellDiff")
            tableMapping.ColumnMappings.Add("FeeCalcMethod", "FeeCalcMethod")
            tableMapping.ColumnMappings.Add("TaxCalcMethod", "TaxCalcMethod")
            tableMapping.ColumnMappings.Add("RebateMethod", "RebateMethod")
            tableMapping.ColumnMappings.Add("UnitCreationMethod", "UnitCreationMethod")
            tableMapping.ColumnMappings.Add("PerfFeeCalcMethod", "PerfFeeCalcMethod")
            tableMapping.ColumnMappings.Add("UnitCreationSettLag", "UnitCreationSettLag")
            tableMapping.ColumnMappings.Add("UnitCancellationSettLag", "UnitCancellationSettLag")
            tableMapping.ColumnMappings.Add("CloseFlag", "CloseFlag")
            tableMapping.ColumnMappings.Add("PubPriceRnding", "PubPriceRnding")
            tableMapping.ColumnMappings.Add("OvrMngFee", "OvrMngFee")
            tableMapping.ColumnMappings.Add("OvrMngRebate", "OvrMngRebate")
            tableMapping.ColumnMappings.Add("OvrTrusteeFee", "OvrTrusteeFee")
            tableMapping.ColumnMappings.Add("OvrCustodianFee", "OvrCustodianFee")
            tableMapping.ColumnMappings.Add("OvrTaxIncToday", "OvrTaxIncToday")
            tableMapping.ColumnMappings.Add("OvrTaxDefToday", "OvrTaxDefToday")
            tableMapping.ColumnMappings.Add("OvrDistribution", "OvrDistribution")
            tableMapping.ColumnMappings.Add("OvrAuditorFee", "OvrAuditorFee")
            tableMapping.ColumnMappings.Add("OvrOthCharges1", "OvrOthCharges1")
            tableMapping.ColumnMappings.Add("OvrOthCharges2", "OvrOthCharges2")
            tableMapping.ColumnMappings.Add("OvrLicenseFee", "OvrLicenseFee")
            tableMapping.ColumnMappings.Add("OvrGSTRevCharge", "OvrGSTRevCharge")
            tableMapping.ColumnMappings.Add("OvrBrokerageFee", "OvrBrokerageFee")
            tableMapping.ColumnMappings.Add("OvrPerfFee", "OvrPerfFee")
            tableMapping.ColumnMappings.Add("OvrPerfFeeC", "OvrPerfFeeC")
            tableMapping.ColumnMappings.Add("OvrBuyPrice", "OvrBuyPrice")
            tableMapping.ColumnMappings.Add("OvrMCR", "OvrMCR")
            tableMapping.ColumnMappings.Add("GSTFlagMngFee", "GSTFlagMngFee")
            tableMapping.ColumnMappings.Add("GSTFlagTrusteeFee", "GSTFlagTrusteeFee")
            tableMapping.ColumnMappings.Add("GSTFlagCustodianFee", "GSTFlagCustodianFee")
            tableMapping.ColumnMappings.Add("GSTFlagAuditorFee", "GSTFlagAuditorFee")
            tableMapping.ColumnMappings.Add("GSTFlagOthCharges1", "GSTFlagOthCharges1")
            tableMapping.ColumnMappings.Add("GSTFlagOthCharges2", "GSTFlagOthCharges2")
            tableMapping.ColumnMappings.Add("GSTFlagLicenseFee", "GSTFlagLicenseFee")
            tableMapping.ColumnMappings.Add("GSTFlagBrokerageFee", "GSTFlagBrokerageFee")
            tableMapping.ColumnMappings.Add("GSTFlagPerfFee", "GSTFlagPerfFee")
            tableMapping.ColumnMappings.Add("GSTFlagPerfFeeC", "GSTFlagPerfFeeC")
            tableMapping.ColumnMappings.Add("DistriStatus", "DistriStatus")
            tableMapping.ColumnMappings.Add("ExtFlag", "ExtFlag")
            tableMapping.ColumnMappings.Add("CalcFlag", "CalcFlag")
            tableMapping.ColumnMappings.Add("RefFundCode", "RefFundCode")
            tableMapping.ColumnMappings.Add("qCurrencyCode", "qCurrencyCode")
            tableMapping.ColumnMappings.Add("UnitRatio", "UnitRatio")
            tableMapping.ColumnMappings.Add("ExchgRate", "ExchgRate")
            tableMapping.ColumnMappings.Add("UPMethod", "UPMethod")
            tableMapping.ColumnMappings.Add("LastCalculation", "LastCalculation")
            tableMapping.ColumnMappings.Add("Remarks", "Remarks")
            tableMapping.ColumnMappings.Add("PublishPriceRoundOption", "PublishPriceRoundOption")
            tableMapping.ColumnMappings.Add("BCC", "BCC")
            tableMapping.ColumnMappings.Add("OvrHWM", "OvrHWM")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("CrCnFXGainInClass", "CrCnFXGainInClass")
            tableMapping.ColumnMappings.Add("HWMDate", "HWMDate")
            tableMapping.ColumnMappings.Add("OvrHWMDate", "OvrHWMDate")
            tableMapping.ColumnMappings.Add("EqualCreditAmt", "EqualCreditAmt")
            tableMapping.ColumnMappings.Add("EqualCreditUnit", "EqualCreditUnit")
            tableMapping.ColumnMappings.Add("ContRedeemAmt", "ContRedeemAmt")
            tableMapping.ColumnMappings.Add("ContRedeemUnit", "ContRedeemUnit")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BoAAAUPricingTrn] WHERE (([qValDate] = @Original_qValDate) AND (["& _ 
                "qFundCode] = @Original_qFundCode))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qValDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qValDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BoAAAUPricingTrn] ([qValDate], [qFundCode], [LastValDate], [Frequen"& _ 
                "cy], [BuyPrice], [SellPrice], [ValPrice], [ValPriceBF], [ValPriceB4Dist], [Gross"& _ 
                "PerfFeePrice], [HWM], [HWMDate], [SecReturn], [BenchReturn], [PriceChange], [Pr"& _ 
                "iceChangeChk], [CshFXNGainBF], [CshFXNGain], [TranPnL], [UnrealisedGains], [NAV"& _ 
                "BF], [ManJournal], [CheckZero], [FaceValueBF], [FaceValue], [FaceValueTran], [Se"& _ 
                "cCostBF], [SecCost], [SecCostTran], [CheckZeroAll], [CheckTB], [CheckBS], [Check"& _ 
                "BFTB], [CheckVal], [TotalUnits], [TotalUnitsBF], [UnitsCreated], [UnitsReInvest]"& _ 
                ", [UnitsRedeem], [UnitsBonus], [DollarCreated], [DollarReinvest], [DollarRedeem]"& _ 
                ", [DollarBonus], [GAV], [GAVx], [NAV], [NAVx], [NAVAdj], [EquityLoc], [EquityFXN"& _ 
                "], [BondLoc], [BondFXN], [Trusts], [Repo], [DevMV], [OthersMV], [Cash], [CashFX]"& _ 
                ", [TradeDebtor], [TradeCreditor], [MngtDebtor], [MngtCreditor], [DivAccrual], [D"& _ 
                "ivTaxRec], [OthDebtor], [OthCreditor], [ProTax], [ProDefTax], [ProDistri], [Othe"& _ 
                "rs], [SumCF], [MngFeeBF], [MngRebateBF], [TrusteeFeeBF], [AuditorFeeBF], [Custod"& _ 
                "ianFeeBF], [BrokerageFeeBF], [OthCharges1BF], [OthCharges2BF], [LicensesFeesBF]"& _ 
                ", [PerfFeeBF], [GSTRevChargeBF], [MngFee], [MngRebate], [OneDayMngRebate], [Dist"& _ 
                "ribution], [TrusteeFee], [AuditorFee], [CustodianFee], [OneDayCustodianFee], [Br"& _ 
                "okerageFee], [OneDayBrokerageFee], [OthCharges1], [OthCharges2], [LicensesFees],"& _ 
                " [PerfFee], [PerfFeeC], [GSTRevCharge], [GSTMngFee], [GSTTrusteeFee], [GSTAudito"& _ 
                "rFee], [GSTCustodianFee], [GSTBrokerageFee], [GSTOthCharges1], [GSTOthCharges2],"& _ 
                " [GSTLicensesFees], [GSTPerfFee], [GSTPerfFeeC], [TaxAllowExp], [TaxGrossIncomeC"& _ 
                "hrg], [TaxAggregrateGrossInc], [TaxInc], [TaxIncToday], [TaxDefToday], [FXDivDeb"& _ 
                "tors], [FXDebtors], [FXCreditors], [TaxRate], [MngFeeRate], [TrusteeFeeRate], [A"& _ 
                "uditorFeeAmt], [CustodianFeeRate], [CustodianFeeAmt], [BrokerageFeeRate], [OthCh"& _ 
                "arges1Rate], [OthCharges2Rate], [LicenseFeeRate], [PerfFeeRate], [HurdleRate], ["& _ 
                "GSTFeeRate], [OtherFeeAmt], [MinTrusteeFeeAmt], [BenchmarkIndex], [BuySellDiff],"& _ 
                " [FeeCalcMethod], [TaxCalcMethod], [RebateMethod], [UnitCreationMethod], [PerfFe"& _ 
                "eCalcMethod], [UnitCreationSettLag], [UnitCancellationSettLag], [CloseFlag], [Pu"& _ 
                "bPriceRnding], [OvrMngFee], [OvrMngRebate], [OvrTrusteeFee], [OvrCustodianFee], "& _ 
                "[OvrTaxIncToday], [OvrTaxDefToday], [OvrDistribution], [OvrAuditorFee], [OvrOthC"& _ 
                "harges1], [OvrOthCharges2], [OvrLicenseFee], [OvrGSTRevCharge], [OvrBrokerageFee"& _ 
                "], [OvrPerfFee], [OvrPerfFeeC], [OvrBuyPrice], [OvrMCR], [GSTFlagMngFee], [GSTFl"& _ 
                "agTrusteeFee], [GSTFlagCustodianFee], [GSTFlagAuditorFee], [GSTFlagOthCharges1],"& _ 
                " [GSTFlagOthCharges2], [GSTFlagLicenseFee], [GSTFlagBrokerageFee], [GSTFlagPerfFe"& _ 
                "e], [GSTFlagPerfFeeC], [DistriStatus], [ExtFlag], [CalcFlag], [RefFundCode], [qCu"& _ 
                "rrencyCode], [UnitRatio], [ExchgRate], [UPMethod], [LastCalculation], [Remarks],"& _ 
                " [PublishPriceRoundOption], [BCC], [OvrHWM], [OvrHWMDate], [CrCnFXGainInClass], ["& _ 
                "EqualCreditAmt], [EqualCreditUnit], [ContRedeemAmt], [ContRedeemUnit], [KeyInDat"& _ 
                "e], [KeyInBy]) VALUES (@qValDate, @qFundCode, @LastValDate, @Frequency, @BuyPric"& _ 
                "e, @SellPrice, @ValPrice, @ValPriceBF, @ValPriceB4Dist, @GrossPerfFeePrice, @HWM"& _ 
                ", @HWMDate, @SecReturn, @BenchReturn, @PriceChange, @PriceChangeChk, @CshFXNGain"& _ 
                "BF, @CshFXNGain, @TranPnL, @UnrealisedGains, @NAVBF, @ManJournal, @CheckZero, @Fa"& _ 
                "ceValueBF, @FaceValue, @FaceValueTran, @SecCostBF, @SecCost, @SecCostTran, @Check"& _ 
                "ZeroAll, @CheckTB, @CheckBS, @CheckBFTB, @CheckVal, @TotalUnits, @TotalUnitsBF, @"& _ 
                "UnitsCreated, @UnitsReInvest, @UnitsRedeem, @UnitsBonus, @DollarCreated, @Dollar"& _ 
                "Reinvest, @DollarRedeem, @DollarBonus, @GAV, @GAVx, @NAV, @NAVx, @NAVAdj, @Equit"& _ 
                "yLoc, @EquityFXN, @BondLoc, @BondFXN, @Trusts, @Repo, @DevMV, @OthersMV, @Cash, "& _ 
                "@CashFX, @TradeDebtor, @TradeCreditor, @MngtDebtor, @MngtCreditor, @DivAccrual, "& _ 
                "@DivTaxRec, @OthDebtor, @OthCreditor, @ProTax, @ProDefTax, @ProDistri, @Others, "& _ 
                "@SumCF, @MngFeeBF, @MngRebateBF, @TrusteeFeeBF, @AuditorFeeBF, @CustodianFeeBF, @"& _ 
                "BrokerageFeeBF, @OthCharges1BF, @OthCharges2BF, @LicensesFeesBF, @PerfFeeBF, @GST"& _ 
                "RevChargeBF, @MngFee, @MngRebate, @OneDayMngRebate, @Distribution, @TrusteeFee, @"& _ 
                "AuditorFee, @CustodianFee, @OneDayCustodianFee, @BrokerageFee, @OneDayBrokerageFe"& _ 
                "e, @OthCharges1, @OthCharges2, @LicensesFees, @PerfFee, @PerfFeeC, @GSTRevCharge"& _ 
                ", @GSTMngFee, @GSTTrusteeFee, @GSTAuditorFee, @GSTCustodianFee, @GSTBrokerageFee"& _ 
                ", @GSTOthCharges1, @GSTOthCharges2, @GSTLicensesFees, @GSTPerfFee, @GSTPerfFeeC,"& _ 
                " @TaxAllowExp, @TaxGrossIncomeChrg, @TaxAggregrateGrossInc, @TaxInc, @TaxIncToda"& _ 
                "y, @TaxDefToday, @FXDivDebtors, @FXDebtors, @FXCreditors, @TaxRate, @MngFeeRate,"& _ 
                " @TrusteeFeeRate, @AuditorFeeAmt, @CustodianFeeRate, @CustodianFeeAmt, @Brokerag"& _ 
                "eFeeRate, @OthCharges1Rate, @OthCharges2Rate, @LicenseFeeRate, @PerfFeeRate, @Hu"& _ 
                "rdleRate, @GSTFeeRate, @OtherFeeAmt, @MinTrusteeFeeAmt, @BenchmarkIndex, @BuySell"& _ 
                "Diff, @FeeCalcMethod, @TaxCalcMethod, @RebateMethod, @UnitCreationMethod, @PerfF"& _ 
                "eeCalcMethod, @UnitCreationSettLag, @UnitCancellationSettLag, @CloseFlag, @PubPri"& _ 
                "ceRnding, @OvrMngFee, @OvrMngRebate, @OvrTrusteeFee, @OvrCustodianFee, @OvrTaxIn"& _ 
                "cToday, @OvrTaxDefToday, @OvrDistribution, @OvrAuditorFee, @OvrOthCharges1, @Ovr"& _ 
                "OthCharges2, @OvrLicenseFee, @OvrGSTRevCharge, @OvrBrokerageFee, @OvrPerfFee, @Ov"& _ 
                "rPerfFeeC, @OvrBuyPrice, @OvrMCR, @GSTFlagMngFee, @GSTFlagTrusteeFee, @GSTFlagCus"& _ 
                "todianFee, @GSTFlagAuditorFee, @GSTFlagOthCharges1, @GSTFlagOthCharges2, @GSTFlag"& _ 
                "LicenseFee, @GSTFlagBrokerageFee, @GSTFlagPerfFee, @GSTFlagPerfFeeC, @DistriStatu"& _ 
                "s, @ExtFlag, @CalcFlag, @RefFundCode, @qCurrencyCode, @UnitRatio, @ExchgRate, @UP"& _ 
                "Method, @LastCalculation, @Remarks, @PublishPriceRoundOption, @BCC, @OvrHWM, @Ovr"& _ 
                "HWMDate, @CrCnFXGainInClass, @EqualCreditAmt, @EqualCreditUnit, @ContRedeemAmt, "& _ 
                "@ContRedeemUnit, @KeyInDate, @KeyInBy);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT qValDate, qFundCo"& _ 
                "de, LastValDate, Frequency, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB"& _ 
                "4Dist, GrossPerfFeePrice, HWM, HWMDate, SecReturn, BenchReturn, PriceChange, Pric"& _ 
                "eChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal"& _ 
                ", CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTr"& _ 
                "an, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, CheckVal, TotalUnits, TotalUnitsBF"& _ 
                ", UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarRein"& _ 
                "vest, DollarRedeem, DollarBonus, GAV, GAVx, NAV, NAVx, NAVAdj, EquityLoc, EquityF"& _ 
                "XN, BondLoc, BondFXN, Trusts, Repo, DevMV, OthersMV, Cash, CashFX, TradeDebtor, "& _ 
                "TradeCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCre"& _ 
                "ditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, Truste"& _ 
                "eFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, OthCharges1BF, OthCharges2B"& _ 
                "F, LicensesFeesBF, PerfFeeBF, GSTRevChargeBF, MngFee, MngRebate, OneDayMngRebate,"& _ 
                " Distribution, TrusteeFee, AuditorFee, CustodianFee, OneDayCustodianFee, Brokerag"& _ 
                "eFee, OneDayBrokerageFee, OthCharges1, OthCharges2, LicensesFees, PerfFee, PerfFe"& _ 
                "eC, GSTRevCharge, GSTMngFee, GSTTrusteeFee, GSTAuditorFee, GSTCustodianFee, GSTBr"& _ 
                "okerageFee, GSTOthCharges1, GSTOthCharges2, GSTLicensesFees, GSTPerfFee, GSTPerfF"& _ 
                "eeC, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday,"& _ 
                " TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeF"& _ 
                "eeRate, AuditorFeeAmt, CustodianFeeRate, CustodianFeeAmt, BrokerageFeeRate, OthCh"& _ 
                "arges1Rate, OthCharges2Rate, LicenseFeeRate, PerfFeeRate, HurdleRate, GSTFeeRate,"& _ 
                " OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCa"& _ 
                "lcMethod, RebateMethod, UnitCreationMethod, PerfFeeCalcMethod, UnitCreationSettLa"& _ 
                "g, UnitCancellationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, O"& _ 
                "vrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, OvrDistribution, O"& _ 
                "vrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrLicenseFee, OvrGSTRevCharge, Ovr"& _ 
                "BrokerageFee, OvrPerfFee, OvrPerfFeeC, OvrBuyPrice, OvrMCR, GSTFlagMngFee, GSTFla"& _ 
                "gTrusteeFee, GSTFlagCustodianFee, GSTFlagAuditorFee, GSTFlagOthCharges1, GSTFlagO"& _ 
                "thCharges2, GSTFlagLicenseFee, GSTFlagBrokerageFee, GSTFlagPerfFee, GSTFlagPerfFe"& _ 
                "eC, DistriStatus, ExtFlag, CalcFlag, RefFundCode, qCurrencyCode, UnitRatio, Exch"& _ 
                "gRate, UPMethod, LastCalculation, Remarks, PublishPriceRoundOption, BCC, OvrHWM,"& _ 
                " OvrHWMDate, CrCnFXGainInClass, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, C"& _ 
                "ontRedeemUnit, KeyInDate, KeyInBy FROM BoAAAUPricingTrn WHERE (qFundCode = @qFun"& _ 
                "dCode) AND (qValDate = @qValDate)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qValDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qValDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastValDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastValDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Frequency", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Frequency", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuyPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "BuyPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "SellPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "ValPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValPriceBF", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "ValPriceBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValPriceB4Dist", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "ValPriceB4Dist", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrossPerfFeePrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "GrossPerfFeePrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HWM", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "HWM", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HWMDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HWMDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecReturn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "SecReturn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BenchReturn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "BenchReturn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceChange", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "PriceChange", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceChangeChk", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "PriceChangeChk", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshFXNGainBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CshFXNGainBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshFXNGain", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CshFXNGain", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranPnL", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TranPnL", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnrealisedGains", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnrealisedGains", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ManJournal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ManJournal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckZero", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckZero", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaceValueBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaceValueBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaceValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaceValue", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaceValueTran", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaceValueTran", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecCostBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecCostBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecCost", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecCostTran", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecCostTran", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckZeroAll", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckZeroAll", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckTB", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckTB", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckBS", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckBS", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckBFTB", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckBFTB", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckVal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckVal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalUnits", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalUnits", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalUnitsBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalUnitsBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsCreated", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsReInvest", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsReInvest", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsRedeem", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsRedeem", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsBonus", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsBonus", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DollarCreated", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DollarCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DollarReinvest", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DollarReinvest", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DollarRedeem", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DollarRedeem", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DollarBonus", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DollarBonus", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GAV", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GAV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GAVx", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GAVx", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAV", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVx", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVx", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVAdj", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVAdj", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EquityLoc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EquityLoc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EquityFXN", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EquityFXN", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BondLoc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BondLoc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BondFXN", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BondFXN", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trusts", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trusts", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Repo", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DevMV", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DevMV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthersMV", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthersMV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cash", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashFX", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashFX", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDebtor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDebtor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeCreditor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeCreditor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngtDebtor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngtDebtor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngtCreditor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngtCreditor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DivAccrual", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DivAccrual", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DivTaxRec", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DivTaxRec", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthDebtor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthDebtor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCreditor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCreditor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProTax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProTax", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProDefTax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProDefTax", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProDistri", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProDistri", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SumCF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SumCF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngRebateBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngRebateBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditorFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditorFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BrokerageFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges1BF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges1BF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges2BF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges2BF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicensesFeesBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicensesFeesBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRevChargeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRevChargeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngRebate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngRebate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OneDayMngRebate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OneDayMngRebate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Distribution", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Distribution", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditorFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditorFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OneDayCustodianFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OneDayCustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OneDayBrokerageFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OneDayBrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges1", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges2", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicensesFees", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicensesFees", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFeeC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfFeeC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRevCharge", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRevCharge", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTMngFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTMngFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTTrusteeFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTTrusteeFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTAuditorFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTAuditorFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTCustodianFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTCustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTBrokerageFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTBrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTOthCharges1", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTOthCharges1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTOthCharges2", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTOthCharges2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTLicensesFees", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTLicensesFees", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTPerfFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTPerfFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTPerfFeeC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTPerfFeeC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAllowExp", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAllowExp", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxGrossIncomeChrg", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxGrossIncomeChrg", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAggregrateGrossInc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAggregrateGrossInc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxInc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxInc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxIncToday", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxIncToday", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxDefToday", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxDefToday", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FXDivDebtors", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FXDivDebtors", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FXDebtors", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FXDebtors", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FXCreditors", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FXCreditors", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "TaxRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditorFeeAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditorFeeAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BrokerageFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges1Rate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges1Rate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges2Rate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "OthCharges2Rate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicenseFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicenseFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFeeRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "PerfFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HurdleRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "HurdleRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFeeRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "GSTFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherFeeAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherFeeAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinTrusteeFeeAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinTrusteeFeeAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BenchmarkIndex", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BenchmarkIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuySellDiff", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "BuySellDiff", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FeeCalcMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FeeCalcMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxCalcMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxCalcMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RebateMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RebateMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCreationMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCreationMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFeeCalcMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfFeeCalcMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCreationSettLag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCreationSettLag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCancellationSettLag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCancellationSettLag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseFlag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PubPriceRnding", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PubPriceRnding", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrMngFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrMngFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrMngRebate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrMngRebate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrTrusteeFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrTrusteeFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrCustodianFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrCustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrTaxIncToday", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrTaxIncToday", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrTaxDefToday", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrTaxDefToday", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrDistribution", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrDistribution", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrAuditorFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrAuditorFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrOthCharges1", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrOthCharges1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrOthCharges2", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrOthCharges2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrLicenseFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrLicenseFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrGSTRevCharge", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrGSTRevCharge", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrBrokerageFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrBrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrPerfFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrPerfFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrPerfFeeC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrPerfFeeC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrBuyPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "OvrBuyPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrMCR", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrMCR", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagMngFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagMngFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagTrusteeFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagTrusteeFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagCustodianFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagCustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagAuditorFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagAuditorFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagOthCharges1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagOthCharges1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagOthCharges2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagOthCharges2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagLicenseFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagLicenseFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagBrokerageFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagBrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagPerfFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagPerfFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagPerfFeeC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagPerfFeeC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DistriStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DistriStatus", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtFlag", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtFlag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalcFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CalcFlag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefFundCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCurrencyCode", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCurrencyCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitRatio", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitRatio", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchgRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchgRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPMethod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastCalculation", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastCalculation", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remarks", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remarks", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PublishPriceRoundOption", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PublishPriceRoundOption", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BCC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BCC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrHWM", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "OvrHWM", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrHWMDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrHWMDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrCnFXGainInClass", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrCnFXGainInClass", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EqualCreditAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EqualCreditAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EqualCreditUnit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EqualCreditUnit", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContRedeemAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContRedeemAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContRedeemUnit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContRedeemUnit", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BoAAAUPricingTrn] SET [qValDate] = @qValDate, [qFundCode] = @qFundCode, "& _ 
                "[LastValDate] = @LastValDate, [Frequency] = @Frequency, [BuyPrice] = @BuyPrice, "& _ 
                "[SellPrice] = @SellPrice, [ValPrice] = @ValPrice, [ValPriceBF] = @ValPriceBF, [V"& _ 
                "alPriceB4Dist] = @ValPriceB4Dist, [GrossPerfFeePrice] = @GrossPerfFeePrice, [HWM"& _ 
                "] = @HWM, [HWMDate] = @HWMDate, [SecReturn] = @SecReturn, [BenchReturn] = @Bench"& _ 
                "Return, [PriceChange] = @PriceChange, [PriceChangeChk] = @PriceChangeChk, [CshFXN"& _ 
                "GainBF] = @CshFXNGainBF, [CshFXNGain] = @CshFXNGain, [TranPnL] = @TranPnL, [Unrea"& _ 
                "lisedGains] = @UnrealisedGains, [NAVBF] = @NAVBF, [ManJournal] = @ManJournal, [C"& _ 
                "heckZero] = @CheckZero, [FaceValueBF] = @FaceValueBF, [FaceValue] = @FaceValue, "& _ 
                "[FaceValueTran] = @FaceValueTran, [SecCostBF] = @SecCostBF, [SecCost] = @SecCost,"& _ 
                " [SecCostTran] = @SecCostTran, [CheckZeroAll] = @CheckZeroAll, [CheckTB] = @Check"& _ 
                "TB, [CheckBS] = @CheckBS, [CheckBFTB] = @CheckBFTB, [CheckVal] = @CheckVal, [Tota"& _ 
                "lUnits] = @TotalUnits, [TotalUnitsBF] = @TotalUnitsBF, [UnitsCreated] = @UnitsCre"& _ 
                "ated, [UnitsReInvest] = @UnitsReInvest, [UnitsRedeem] = @UnitsRedeem, [UnitsBonus"& _ 
                "] = @UnitsBonus, [DollarCreated] = @DollarCreated, [DollarReinvest] = @DollarRein"& _ 
                "vest, [DollarRedeem] = @DollarRedeem, [DollarBonus] = @DollarBonus, [GAV] = @GAV,"& _ 
                " [GAVx] = @GAVx, [NAV] = @NAV, [NAVx] = @NAVx, [NAVAdj] = @NAVAdj, [EquityLoc] = "& _ 
                "@EquityLoc, [EquityFXN] = @EquityFXN, [BondLoc] = @BondLoc, [BondFXN] = @BondFXN,"& _ 
                " [Trusts] = @Trusts, [Repo] = @Repo, [DevMV] = @DevMV, [OthersMV] = @OthersMV, ["& _ 
                "Cash] = @Cash, [CashFX] = @CashFX, [TradeDebtor] = @TradeDebtor, [TradeCreditor] "& _ 
                "= @TradeCreditor, [MngtDebtor] = @MngtDebtor, [MngtCreditor] = @MngtCreditor, [D"& _ 
                "ivAccrual] = @DivAccrual, [DivTaxRec] = @DivTaxRec, [OthDebtor] = @OthDebtor, [Ot"& _ 
                "hCreditor] = @OthCreditor, [ProTax] = @ProTax, [ProDefTax] = @ProDefTax, [ProDist"& _ 
                "ri] = @ProDistri, [Others] = @Others, [SumCF] = @SumCF, [MngFeeBF] = @MngFeeBF, ["& _ 
                "MngRebateBF] = @MngRebateBF, [TrusteeFeeBF] = @TrusteeFeeBF, [AuditorFeeBF] = @Au"& _ 
                "ditorFeeBF, [CustodianFeeBF] = @CustodianFeeBF, [BrokerageFeeBF] = @BrokerageFeeB"& _ 
                "F, [OthCharges1BF] = @OthCharges1BF, [OthCharges2BF] = @OthCharges2BF, [LicensesF"& _ 
                "eesBF] = @LicensesFeesBF, [PerfFeeBF] = @PerfFeeBF, [GSTRevChargeBF] = @GSTRevCha"& _ 
                "rgeBF, [MngFee] = @MngFee, [MngRebate] = @MngRebate, [OneDayMngRebate] = @OneDayM"& _ 
                "ngRebate, [Distribution] = @Distribution, [TrusteeFee] = @TrusteeFee, [AuditorFee"& _ 
                "] = @AuditorFee, [CustodianFee] = @CustodianFee, [OneDayCustodianFee] = @OneDayCu"& _ 
                "stodianFee, [BrokerageFee] = @BrokerageFee, [OneDayBrokerageFee] = @OneDayBrokerag"& _ 
                "eFee, [OthCharges1] = @OthCharges1, [OthCharges2] = @OthCharges2, [LicensesFees] "& _ 
                "= @LicensesFees, [PerfFee] = @PerfFee, [PerfFeeC] = @PerfFeeC, [GSTRevCharge] = @G"& _ 
                "STRevCharge, [GSTMngFee] = @GSTMngFee, [GSTTrusteeFee] = @GSTTrusteeFee, [GSTAudi"& _ 
                "torFee] = @GSTAuditorFee, [GSTCustodianFee] = @GSTCustodianFee, [GSTBrokerageFee]"& _ 
                " = @GSTBrokerageFee, [GSTOthCharges1] = @GSTOthCharges1, [GSTOthCharges2] = @GSTO"& _ 
                "thCharges2, [GSTLicensesFees] = @GSTLicensesFees, [GSTPerfFee] = @GSTPerfFee, [GS"& _ 
                "TPerfFeeC] = @GSTPerfFeeC, [TaxAllowExp] = @TaxAllowExp, [TaxGrossIncomeChrg] = @"& _ 
                "TaxGrossIncomeChrg, [TaxAggregrateGrossInc] = @TaxAggregrateGrossInc, [TaxInc] = "& _ 
                "@TaxInc, [TaxIncToday] = @TaxIncToday, [TaxDefToday] = @TaxDefToday, [FXDivDebtor"& _ 
                "s] = @FXDivDebtors, [FXDebtors] = @FXDebtors, [FXCreditors] = @FXCreditors, [TaxR"& _ 
                "ate] = @TaxRate, [MngFeeRate] = @MngFeeRate, [TrusteeFeeRate] = @TrusteeFeeRate, "& _ 
                "[AuditorFeeAmt] = @AuditorFeeAmt, [CustodianFeeRate] = @CustodianFeeRate, [Custod"& _ 
                "ianFeeAmt] = @CustodianFeeAmt, [BrokerageFeeRate] = @BrokerageFeeRate, [OthCharge"& _ 
                "s1Rate] = @OthCharges1Rate, [OthCharges2Rate] = @OthCharges2Rate, [LicenseFeeRate"& _ 
                "] = @LicenseFeeRate, [PerfFeeRate] = @PerfFeeRate, [HurdleRate] = @HurdleRate, [G"& _ 
                "STFeeRate] = @GSTFeeRate, [OtherFeeAmt] = @OtherFeeAmt, [MinTrusteeFeeAmt] = @Min"& _ 
                "TrusteeFeeAmt, [BenchmarkIndex] = @BenchmarkIndex, [BuySellDiff] = @BuySellDiff, "& _ 
                "[FeeCalcMethod] = @FeeCalcMethod, [TaxCalcMethod] = @TaxCalcMethod, [RebateMethod"& _ 
                "] = @RebateMethod, [UnitCreationMethod] = @UnitCreationMethod, [PerfFeeCalcMetho"& _ 
                "d] = @PerfFeeCalcMethod, [UnitCreationSettLag] = @UnitCreationSettLag, [UnitCance"& _ 
                "llationSettLag] = @UnitCancellationSettLag, [CloseFlag] = @CloseFlag, [PubPriceRn"& _ 
                "ding] = @PubPriceRnding, [OvrMngFee] = @OvrMngFee, [OvrMngRebate] = @OvrMngRebat"& _ 
                "e, [OvrTrusteeFee] = @OvrTrusteeFee, [OvrCustodianFee] = @OvrCustodianFee, [OvrTa"& _ 
                "xIncToday] = @OvrTaxIncToday, [OvrTaxDefToday] = @OvrTaxDefToday, [OvrDistributio"& _ 
                "n] = @OvrDistribution, [OvrAuditorFee] = @OvrAuditorFee, [OvrOthCharges1] = @OvrO"& _ 
                "thCharges1, [OvrOthCharges2] = @OvrOthCharges2, [OvrLicenseFee] = @OvrLicenseFee,"& _ 
                " [OvrGSTRevCharge] = @OvrGSTRevCharge, [OvrBrokerageFee] = @OvrBrokerageFee, [Ovr"& _ 
                "PerfFee] = @OvrPerfFee, [OvrPerfFeeC] = @OvrPerfFeeC, [OvrBuyPrice] = @OvrBuyPric"& _ 
                "e, [OvrMCR] = @OvrMCR, [GSTFlagMngFee] = @GSTFlagMngFee, [GSTFlagTrusteeFee] = @G"& _ 
                "STFlagTrusteeFee, [GSTFlagCustodianFee] = @GSTFlagCustodianFee, [GSTFlagAuditorFe"& _ 
                "e] = @GSTFlagAuditorFee, [GSTFlagOthCharges1] = @GSTFlagOthCharges1, [GSTFlagOthC"& _ 
                "harges2] = @GSTFlagOthCharges2, [GSTFlagLicenseFee] = @GSTFlagLicenseFee, [GSTFla"& _ 
                "gBrokerageFee] = @GSTFlagBrokerageFee, [GSTFlagPerfFee] = @GSTFlagPerfFee, [GSTFl"& _ 
                "agPerfFeeC] = @GSTFlagPerfFeeC, [DistriStatus] = @DistriStatus, [ExtFlag] = @ExtF"& _ 
                "lag, [CalcFlag] = @CalcFlag, [RefFundCode] = @RefFundCode, [qCurrencyCode] = @qCu"& _ 
                "rrencyCode, [UnitRatio] = @UnitRatio, [ExchgRate] = @ExchgRate, [UPMethod] = @UPM"& _ 
                "ethod, [LastCalculation] = @LastCalculation, [Remarks] = @Remarks, [PublishPriceR"& _ 
                "oundOption] = @PublishPriceRoundOption, [BCC] = @BCC, [OvrHWM] = @OvrHWM, [OvrHWM"& _ 
                "Date] = @OvrHWMDate, [CrCnFXGainInClass] = @CrCnFXGainInClass, [EqualCreditAmt] = "& _ 
                "@EqualCreditAmt, [EqualCreditUnit] = @EqualCreditUnit, [ContRedeemAmt] = @ContRed"& _ 
                "eemAmt, [ContRedeemUnit] = @ContRedeemUnit, [KeyInDate] = @KeyInDate, [KeyInBy] ="& _ 
                " @KeyInBy WHERE (([qValDate] = @Original_qValDate) AND ([qFundCode] = @Original_q"& _ 
                "FundCode));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT qValDate, qFundCode, LastValDate, Frequen"& _ 
                "cy, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, GrossPerfFeePrice,"& _ 
                " HWM, HWMDate, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF,"& _ 
                " CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF,"& _ 
                " FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB"& _ 
                ", CheckBS, CheckBFTB, CheckVal, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReIn"& _ 
                "vest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, Dolla"& _ 
                "rBonus, GAV, GAVx, NAV, NAVx, NAVAdj, EquityLoc, EquityFXN, BondLoc, BondFXN, Tru"& _ 
                "sts, Repo, DevMV, OthersMV, Cash, CashFX, TradeDebtor, TradeCreditor, MngtDebtor,"& _ 
                " MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, "& _ 
                "ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, Cust"& _ 
                "odianFeeBF, BrokerageFeeBF, OthCharges1BF, OthCharges2BF, LicensesFeesBF, PerfFee"& _ 
                "BF, GSTRevChargeBF, MngFee, MngRebate, OneDayMngRebate, Distribution, TrusteeFee,"& _ 
                " AuditorFee, CustodianFee, OneDayCustodianFee, BrokerageFee, OneDayBrokerageFee, "& _ 
                "OthCharges1, OthCharges2, LicensesFees, PerfFee, PerfFeeC, GSTRevCharge, GSTMngFe"& _ 
                "e, GSTTrusteeFee, GSTAuditorFee, GSTCustodianFee, GSTBrokerageFee, GSTOthCharges1"& _ 
                ", GSTOthCharges2, GSTLicensesFees, GSTPerfFee, GSTPerfFeeC, TaxAllowExp, TaxGross"& _ 
                "IncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors"& _ 
                ", FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, Cus"& _ 
                "todianFeeRate, CustodianFeeAmt, BrokerageFeeRate, OthCharges1Rate, OthCharges2Rat"& _ 
                "e, LicenseFeeRate, PerfFeeRate, HurdleRate, GSTFeeRate, OtherFeeAmt, MinTrusteeFe"& _ 
                "eAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, Un"& _ 
                "itCreationMethod, PerfFeeCalcMethod, UnitCreationSettLag, UnitCancellationSettLag"& _ 
                ", CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodian"& _ 
                "Fee, OvrTaxIncToday, OvrTaxDefToday, OvrDistribution, OvrAuditorFee, OvrOthCharge"& _ 
                "s1, OvrOthCharges2, OvrLicenseFee, OvrGSTRevCharge, OvrBrokerageFee, OvrPerfFee, "& _ 
                "OvrPerfFeeC, OvrBuyPrice, OvrMCR, GSTFlagMngFee, GSTFlagTrusteeFee, GSTFlagCustod"& _ 
                "ianFee, GSTFlagAuditorFee, GSTFlagOthCharges1, GSTFlagOthCharges2, GSTFlagLicense"& _ 
                "Fee, GSTFlagBrokerageFee, GSTFlagPerfFee, GSTFlagPerfFeeC, DistriStatus, ExtFlag,"& _ 
                " CalcFlag, RefFundCode, qCurrencyCode, UnitRatio, ExchgRate, UPMethod, LastCalcul"& _ 
                "ation, Remarks, PublishPriceRoundOption, BCC, OvrHWM, OvrHWMDate, CrCnFXGainInCl"& _ 
                "ass, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, KeyInDate, K"& _ 
                "eyInBy FROM BoAAAUPricingTrn WHERE (qFundCode = @qFundCode) AND (qValDate = @qVa"& _ 
                "lDate)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qValDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qValDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastValDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastValDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Frequency", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Frequency", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuyPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "BuyPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "SellPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "ValPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValPriceBF", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "ValPriceBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValPriceB4Dist", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "ValPriceB4Dist", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrossPerfFeePrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "GrossPerfFeePrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HWM", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "HWM", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HWMDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HWMDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecReturn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "SecReturn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BenchReturn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "BenchReturn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceChange", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "PriceChange", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceChangeChk", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "PriceChangeChk", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshFXNGainBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CshFXNGainBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshFXNGain", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CshFXNGain", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranPnL", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TranPnL", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnrealisedGains", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnrealisedGains", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ManJournal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ManJournal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckZero", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckZero", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaceValueBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaceValueBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaceValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaceValue", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaceValueTran", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaceValueTran", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecCostBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecCostBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecCost", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecCostTran", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecCostTran", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckZeroAll", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckZeroAll", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckTB", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckTB", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckBS", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckBS", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckBFTB", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckBFTB", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckVal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckVal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalUnits", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalUnits", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalUnitsBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalUnitsBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsCreated", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsReInvest", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsReInvest", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsRedeem", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsRedeem", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsBonus", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsBonus", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DollarCreated", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DollarCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DollarReinvest", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DollarReinvest", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DollarRedeem", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DollarRedeem", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DollarBonus", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DollarBonus", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GAV", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GAV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GAVx", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GAVx", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAV", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVx", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVx", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVAdj", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVAdj", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EquityLoc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EquityLoc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EquityFXN", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EquityFXN", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BondLoc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BondLoc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BondFXN", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BondFXN", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trusts", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trusts", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Repo", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DevMV", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DevMV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthersMV", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthersMV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cash", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashFX", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashFX", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDebtor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDebtor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeCreditor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeCreditor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngtDebtor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngtDebtor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngtCreditor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngtCreditor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DivAccrual", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DivAccrual", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DivTaxRec", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DivTaxRec", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthDebtor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthDebtor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCreditor", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCreditor", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProTax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProTax", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProDefTax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProDefTax", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProDistri", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProDistri", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SumCF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SumCF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngRebateBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngRebateBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditorFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditorFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BrokerageFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges1BF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges1BF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges2BF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges2BF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicensesFeesBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicensesFeesBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFeeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfFeeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRevChargeBF", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRevChargeBF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngRebate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngRebate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OneDayMngRebate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OneDayMngRebate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Distribution", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Distribution", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditorFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditorFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OneDayCustodianFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OneDayCustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OneDayBrokerageFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OneDayBrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges1", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges2", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicensesFees", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicensesFees", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFeeC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfFeeC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRevCharge", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRevCharge", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTMngFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTMngFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTTrusteeFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTTrusteeFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTAuditorFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTAuditorFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTCustodianFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTCustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTBrokerageFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTBrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTOthCharges1", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTOthCharges1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTOthCharges2", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTOthCharges2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTLicensesFees", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTLicensesFees", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTPerfFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTPerfFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTPerfFeeC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTPerfFeeC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAllowExp", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAllowExp", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxGrossIncomeChrg", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxGrossIncomeChrg", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAggregrateGrossInc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAggregrateGrossInc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxInc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxInc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxIncToday", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxIncToday", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxDefToday", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxDefToday", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FXDivDebtors", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FXDivDebtors", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FXDebtors", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FXDebtors", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FXCreditors", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FXCreditors", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "TaxRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditorFeeAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditorFeeAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BrokerageFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges1Rate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges1Rate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges2Rate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "OthCharges2Rate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicenseFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicenseFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFeeRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "PerfFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HurdleRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "HurdleRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFeeRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "GSTFeeRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherFeeAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherFeeAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinTrusteeFeeAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinTrusteeFeeAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BenchmarkIndex", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BenchmarkIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuySellDiff", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "BuySellDiff", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FeeCalcMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FeeCalcMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxCalcMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxCalcMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RebateMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RebateMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCreationMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCreationMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerfFeeCalcMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerfFeeCalcMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCreationSettLag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCreationSettLag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCancellationSettLag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCancellationSettLag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseFlag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PubPriceRnding", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PubPriceRnding", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrMngFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrMngFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrMngRebate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrMngRebate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrTrusteeFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrTrusteeFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrCustodianFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrCustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrTaxIncToday", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrTaxIncToday", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrTaxDefToday", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrTaxDefToday", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrDistribution", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrDistribution", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrAuditorFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrAuditorFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrOthCharges1", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrOthCharges1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrOthCharges2", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrOthCharges2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrLicenseFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrLicenseFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrGSTRevCharge", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrGSTRevCharge", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrBrokerageFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrBrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrPerfFee", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrPerfFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrPerfFeeC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrPerfFeeC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrBuyPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "OvrBuyPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrMCR", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrMCR", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagMngFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagMngFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagTrusteeFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagTrusteeFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagCustodianFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagCustodianFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagAuditorFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagAuditorFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagOthCharges1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagOthCharges1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagOthCharges2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagOthCharges2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagLicenseFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagLicenseFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagBrokerageFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagBrokerageFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagPerfFee", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagPerfFee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagPerfFeeC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagPerfFeeC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DistriStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DistriStatus", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtFlag", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtFlag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalcFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CalcFlag", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefFundCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCurrencyCode", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCurrencyCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitRatio", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitRatio", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchgRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchgRate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPMethod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastCalculation", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastCalculation", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remarks", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remarks", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PublishPriceRoundOption", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PublishPriceRoundOption", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BCC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BCC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrHWM", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 8, "OvrHWM", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrHWMDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrHWMDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrCnFXGainInClass", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrCnFXGainInClass", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EqualCreditAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EqualCreditAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EqualCreditUnit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EqualCreditUnit", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContRedeemAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContRedeemAmt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContRedeemUnit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContRedeemUnit", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qValDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qValDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

    End Class

End Namespace
