Namespace RiskkSvc.dsSDFTranTableAdapters
    
    Partial Public Class aaDORDAVIOFundSdfTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(17) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT aaDORDAVIOFundSdf.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT BondTrnMethod"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFun"& _ 
                "dCode = @FundCode)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT [31DLimit], [7DLimit], ADI, ADINo, Address, AgentCode, AmortMethod, BNDSou"& _ 
                "rce, BaseFundCode, BndAccIntCalc, BndInLimit, BndMonitorFlag, BondProcess, BondT"& _ 
                "rnMethod, CPAccIntCalc, ContactPerson, CreditLimit, CshAccruedValuation, DEVSour"& _ 
                "ce, EOYRolloverGraceMth, EQTProcess, EQTSource, Email, EndInitOffPeriod, EqtMoni"& _ 
                "torFlag, ExchangeGnLFlag, ExpFlag, ExtBnkAcc, FG1, FG2, FWDValuMethod, FXSource,"& _ 
                " Fax, FinanceYrEnd, FinanceYrStart, ForeignFlag, ForeignLiquidityCurr, FundCount"& _ 
                "ryID, FundCurrency, FundCycle, FundDesc, FundName, FundPaidUpCapital, FundPrefix"& _ 
                ", FundPrefixMap, FundSortIndex, GSTExpFlag, HiddenAdd1, HiddenAdd2, HiddenAdd3, "& _ 
                "HiddenName1, HiddenName2, IC, Inactive, InactiveDate, IncPurificationFlag, InitO"& _ 
                "ffPrice, Islamic, KWSPCode, KeyInBy, KeyInDate, LastMailDate, LimitGrp, MailFlag"& _ 
                ", ManagementFee, MaxPriceFall, MaxPriceRise, MaxTenor, MgsFlag, MirrorMstFund, M"& _ 
                "onitorFlag, NomFinanceYrEnd, PayMgtFeeFlag, PayOthFeeFlag, PaymentEntityFor, Pay"& _ 
                "mentEntityLoc, PerfFeeFreq, PerfFeeRate, PlaceFlag, PostCode, PricingCurrency, P"& _ 
                "rintPageFlag, RiskFactor, RollEOYFlag, SMFIslamic, ShadowFlag, SkipAmortAccre, Sk"& _ 
                "ipLimitCheck, SpecialValuation, StampDutyFlag, Tel, TrusteeFee, UPCapSettLeg, UP"& _ 
                "MultiClassType, UTFlag, ValuationMethod, Website, WithdrawalFlag, qBndInvType, q"& _ 
                "CDSAcc, qCPCode, qCity, qCompanyID, qCountry, qCshCPGroup, qCshInvType, qEqtInvT"& _ 
                "ype, qFundCode, qFundType, qIndexBenchmark, qIndexBenchmarkPlus, qInvType, qManag"& _ 
                "erCode, qModalCode, qState, qStrategyCode FROM aaDORDAVIOFundSdf WHERE (qFundCode = @"& _ 
                "FundCode)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT [31DLimit], [7DLimit], ADI, ADINo, Address, AgentCode, AmortMethod, BNDSou"& _ 
                "rce, BaseFundCode, BndAccIntCalc, BndInLimit, BndMonitorFlag, BondProcess, BondT"& _ 
                "rnMethod, CPAccIntCalc, ContactPerson, CreditLimit, CshAccruedValuation, DEVSour"& _ 
                "ce, EOYRolloverGraceMth, EQTProcess, EQTSource, Email, EndInitOffPeriod, EqtMoni"& _ 
                "torFlag, ExchangeGnLFlag, ExpFlag, ExtBnkAcc, FG1, FG2, FWDValuMethod, FXSource,"& _ 
                " Fax, FinanceYrEnd, FinanceYrStart, ForeignFlag, ForeignLiquidityCurr, FundCount"& _ 
                "ryID, FundCurrency, FundCycle, FundDesc, FundName, FundPaidUpCapital, FundPrefix"& _ 
                ", FundPrefixMap, FundSortIndex, GSTExpFlag, HiddenAdd1, HiddenAdd2, HiddenAdd3, "& _ 
                "HiddenName1, HiddenName2, IC, Inactive, InactiveDate, IncPurificationFlag, InitO"& _ 
                "ffPrice, Islamic, KWSPCode, KeyInBy, KeyInDate, LastMailDate, LimitGrp, MailFlag"& _ 
                ", ManagementFee, MaxPriceFall, MaxPriceRise, MaxTenor, MgsFlag, MirrorMstFund, M"& _ 
                "onitorFlag, NomFinanceYrEnd, PayMgtFeeFlag, PayOthFeeFlag, PaymentEntityFor, Pay"& _ 
                "mentEntityLoc, PerfFeeFreq, PerfFeeRate, PlaceFlag, PostCode, PricingCurrency, P"& _ 
                "rintPageFlag, RiskFactor, RollEOYFlag, SMFIslamic, ShadowFlag, SkipAmortAccre, Sk"& _ 
                "ipLimitCheck, SpecialValuation, StampDutyFlag, Tel, TrusteeFee, UPCapSettLeg, UP"& _ 
                "MultiClassType, UTFlag, ValuationMethod, Website, WithdrawalFlag, qBndInvType, q"& _ 
                "CDSAcc, qCPCode, qCity, qCompanyID, qCountry, qCshCPGroup, qCshInvType, qEqtInvT"& _ 
                "ype, qFundCode, qFundType, qIndexBenchmark, qIndexBenchmarkPlus, qInvType, qManag"& _ 
                "erCode, qModalCode, qState, qStrategyCode FROM aaDORDAVIOFundSdf WHERE (FundPrefix = "& _ 
                "@FundPrefix)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundPrefix", Global.System.Data.SqlDbType.NVarChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "FundPrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT [31DLimit], [7DLimit], ADI, ADINo, Address, AgentCode, AmortMethod, BNDSou"& _ 
                "rce, BaseFundCode, BndAccIntCalc, BndInLimit, BndMonitorFlag, BondProcess, BondT"& _ 
                "rnMethod, CPAccIntCalc, ContactPerson, CreditLimit, CshAccruedValuation, DEVSour"& _ 
                "ce, EOYRolloverGraceMth, EQTProcess, EQTSource, Email, EndInitOffPeriod, EqtMoni"& _ 
                "torFlag, ExchangeGnLFlag, ExpFlag, ExtBnkAcc, FG1, FG2, FWDValuMethod, FXSource,"& _ 
                " Fax, FinanceYrEnd, FinanceYrStart, ForeignFlag, ForeignLiquidityCurr, FundCount"& _ 
                "ryID, FundCurrency, FundCycle, FundDesc, FundName, FundPaidUpCapital, FundPrefix"& _ 
                ", FundPrefixMap, FundSortIndex, GSTExpFlag, HiddenAdd1, HiddenAdd2, HiddenAdd3, "& _ 
                "HiddenName1, HiddenName2, IC, Inactive, InactiveDate, IncPurificationFlag, InitO"& _ 
                "ffPrice, Islamic, KWSPCode, KeyInBy, KeyInDate, LastMailDate, LimitGrp, MailFlag"& _ 
                ", ManagementFee, MaxPriceFall, MaxPriceRise, MaxTenor, MgsFlag, MirrorMstFund, M"& _ 
                "onitorFlag, NomFinanceYrEnd, PayMgtFeeFlag, PayOthFeeFlag, PaymentEntityFor, Pay"& _ 
                "mentEntityLoc, PerfFeeFreq, PerfFeeRate, PlaceFlag, PostCode, PricingCurrency, P"& _ 
                "rintPageFlag, RiskFactor, RollEOYFlag, SMFIslamic, ShadowFlag, SkipAmortAccre, Sk"& _ 
                "ipLimitCheck, SpecialValuation, StampDutyFlag, Tel, TrusteeFee, UPCapSettLeg, UP"& _ 
                "MultiClassType, UTFlag, ValuationMethod, Website, WithdrawalFlag, qBndInvType, q"& _ 
                "CDSAcc, qCPCode, qCity, qCompanyID, qCountry, qCshCPGroup, qCshInvType, qEqtInvT"& _ 
                "ype, qFundCode, qFundType, qIndexBenchmark, qIndexBenchmarkPlus, qInvType, qManag"& _ 
                "erCode, qModalCode, qState, qStrategyCode FROM aaDORDAVIOFundSdf WHERE (qManagerCode "& _ 
                "= @Manager)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Manager", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qManagerCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT [31DLimit], [7DLimit], ADI, ADINo, Address, AgentCode, AmortMethod, BNDSou"& _ 
                "rce, BaseFundCode, BndAccIntCalc, BndInLimit, BndMonitorFlag, BondProcess, BondT"& _ 
                "rnMethod, CPAccIntCalc, ContactPerson, CreditLimit, CshAccruedValuation, DEVSour"& _ 
                "ce, EOYRolloverGraceMth, EQTProcess, EQTSource, Email, EndInitOffPeriod, EqtMoni"& _ 
                "torFlag, ExchangeGnLFlag, ExpFlag, ExtBnkAcc, FG1, FG2, FWDValuMethod, FXSource,"& _ 
                " Fax, FinanceYrEnd, FinanceYrStart, ForeignFlag, ForeignLiquidityCurr, FundCount"& _ 
                "ryID, FundCurrency, FundCycle, FundDesc, FundName, FundPaidUpCapital, FundPrefix"& _ 
                ", FundPrefixMap, FundSortIndex, GSTExpFlag, HiddenAdd1, HiddenAdd2, HiddenAdd3, "& _ 
                "HiddenName1, HiddenName2, IC, Inactive, InactiveDate, IncPurificationFlag, InitO"& _ 
                "ffPrice, Islamic, KWSPCode, KeyInBy, KeyInDate, LastMailDate, LimitGrp, MailFlag"& _ 
                ", ManagementFee, MaxPriceFall, MaxPriceRise, MaxTenor, MgsFlag, MirrorMstFund, M"& _ 
                "onitorFlag, NomFinanceYrEnd, PayMgtFeeFlag, PayOthFeeFlag, PaymentEntityFor, Pay"& _ 
                "mentEntityLoc, PerfFeeFreq, PerfFeeRate, PlaceFlag, PostCode, PricingCurrency, P"& _ 
                "rintPageFlag, RiskFactor, RollEOYFlag, SMFIslamic, ShadowFlag, SkipAmortAccre, Sk"& _ 
                "ipLimitCheck, SpecialValuation, StampDutyFlag, Tel, TrusteeFee, UPCapSettLeg, UP"& _ 
                "MultiClassType, UTFlag, ValuationMethod, Website, WithdrawalFlag, qBndInvType, q"& _ 
                "CDSAcc, qCPCode, qCity, qCompanyID, qCountry, qCshCPGroup, qCshInvType, qEqtInvT"& _ 
                "ype, qFundCode, qFundType, qIndexBenchmark, qIndexBenchmarkPlus, qInvType, qManag"& _ 
                "erCode, qModalCode, qState, qStrategyCode FROM aaDORDAVIOFundSdf WHERE (ShadowFlag = "& _ 
                "@ShadowFlag)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShadowFlag", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "ShadowFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT [31DLimit], [7DLimit], ADI, ADINo, Address, AgentCode, AmortMethod, BNDSou"& _ 
                "rce, BaseFundCode, BndAccIntCalc, BndInLimit, BndMonitorFlag, BondProcess, BondT"& _ 
                "rnMethod, CPAccIntCalc, ContactPerson, CreditLimit, CshAccruedValuation, DEVSour"& _ 
                "ce, EOYRolloverGraceMth, EQTProcess, EQTSource, Email, EndInitOffPeriod, EqtMoni"& _ 
                "torFlag, ExchangeGnLFlag, ExpFlag, ExtBnkAcc, FG1, FG2, FWDValuMethod, FXSource,"& _ 
                " Fax, FinanceYrEnd, FinanceYrStart, ForeignFlag, ForeignLiquidityCurr, FundCount"& _ 
                "ryID, FundCurrency, FundCycle, FundDesc, FundName, FundPaidUpCapital, FundPrefix"& _ 
                ", FundPrefixMap, FundSortIndex, GSTExpFlag, HiddenAdd1, HiddenAdd2, HiddenAdd3, "& _ 
                "HiddenName1, HiddenName2, IC, Inactive, InactiveDate, IncPurificationFlag, InitO"& _ 
                "ffPrice, Islamic, KWSPCode, KeyInBy, KeyInDate, LastMailDate, LimitGrp, MailFlag"& _ 
                ", ManagementFee, MaxPriceFall, MaxPriceRise, MaxTenor, MgsFlag, MirrorMstFund, M"& _ 
                "onitorFlag, NomFinanceYrEnd, PayMgtFeeFlag, PayOthFeeFlag, PaymentEntityFor, Pay"& _ 
                "mentEntityLoc, PerfFeeFreq, PerfFeeRate, PlaceFlag, PostCode, PricingCurrency, P"& _ 
                "rintPageFlag, RiskFactor, RollEOYFlag, SMFIslamic, ShadowFlag, SkipAmortAccre, Sk"& _ 
                "ipLimitCheck, SpecialValuation, StampDutyFlag, Tel, TrusteeFee, UPCapSettLeg, UP"& _ 
                "MultiClassType, UTFlag, ValuationMethod, Website, WithdrawalFlag, qBndInvType, q"& _ 
                "CDSAcc, qCPCode, qCity, qCompanyID, qCountry, qCshCPGroup, qCshInvType, qEqtInvT"& _ 
                "ype, qFundCode, qFundType, qIndexBenchmark, qIndexBenchmarkPlus, qInvType, qManag"& _ 
                "erCode, qModalCode, qState, qStrategyCode FROM aaDORDAVIOFundSdf WHERE (UTFlag = @iUT"& _ 
                "Flag) AND (Inactive = 0)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iUTFlag", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "UTFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT [31DLimit], [7DLimit], ADI, ADINo, Address, AgentCode, AmortMethod, BNDSou"& _ 
                "rce, BaseFundCode, BndAccIntCalc, BndInLimit, BndMonitorFlag, BondProcess, BondT"& _ 
                "rnMethod, CPAccIntCalc, ContactPerson, CreditLimit, CshAccruedValuation, DEVSour"& _ 
                "ce, EOYRolloverGraceMth, EQTProcess, EQTSource, Email, EndInitOffPeriod, EqtMoni"& _ 
                "torFlag, ExchangeGnLFlag, ExpFlag, ExtBnkAcc, FG1, FG2, FWDValuMethod, FXSource,"& _ 
                " Fax, FinanceYrEnd, FinanceYrStart, ForeignFlag, ForeignLiquidityCurr, FundCount"& _ 
                "ryID, FundCurrency, FundCycle, FundDesc, FundName, FundPaidUpCapital, FundPrefix"& _ 
                ", FundPrefixMap, FundSortIndex, GSTExpFlag, HiddenAdd1, HiddenAdd2, HiddenAdd3, "& _ 
                "HiddenName1, HiddenName2, IC, Inactive, InactiveDate, IncPurificationFlag, InitO"& _ 
                "ffPrice, Islamic, KWSPCode, KeyInBy, KeyInDate, LastMailDate, LimitGrp, MailFlag"& _ 
                ", ManagementFee, MaxPriceFall, MaxPriceRise, MaxTenor, MgsFlag, MirrorMstFund, M"& _ 
                "onitorFlag, NomFinanceYrEnd, PayMgtFeeFlag, PayOthFeeFlag, PaymentEntityFor, Pay"& _ 
                "mentEntityLoc, PerfFeeFreq, PerfFeeRate, PlaceFlag, PostCode, PricingCurrency, P"& _ 
                "rintPageFlag, RiskFactor, RollEOYFlag, SMFIslamic, ShadowFlag, SkipAmortAccre, Sk"& _ 
                "ipLimitCheck, SpecialValuation, StampDutyFlag, Tel, TrusteeFee, UPCapSettLeg, UP"& _ 
                "MultiClassType, UTFlag, ValuationMethod, Website, WithdrawalFlag, qBndInvType, q"& _ 
                "CDSAcc, qCPCode, qCity, qCompanyID, qCountry, qCshCPGroup, qCshInvType, qEqtInvT"& _ 
                "ype, qFundCode, qFundType, qIndexBenchmark, qIndexBenchmarkPlus, qInvType, qManag"& _ 
                "erCode, qModalCode, qState, qStrategyCode FROM aaDORDAVIOFundSdf WHERE (ValuationMeth"& _ 
                "od = @ValMethod) AND (qFundCode LIKE @FundCode)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValMethod", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ValuationMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT BaseFundCode FROM aaDORDAVIOFundSdf WHERE qFundCode = @sFundCode"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sFundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT CshAccruedValuation"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFun"& _ 
                "dCode = @FundCode)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT FundCurrency"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFundCo"& _ 
                "de = @FundCode)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT FundCycle"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFundCo"& _ 
                "de = @FundCode)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT FXSource"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFundCo"& _ 
                "de = @FundCode)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT qFundType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFundCode"& _ 
                " = @FundCode)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT UPMultiClassType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (q"& _ 
                "FundCode = @FundCode)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT UTFlag"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFund"& _ 
                "Code = @FundCode)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT [31DLimit], [7DLimit], ADI, ADINo, Address, AgentCode, AmortMethod, BNDSou"& _ 
                "rce, BaseFundCode, BndAccIntCalc, BndInLimit, BndMonitorFlag, BondProcess, BondT"& _ 
                "rnMethod, CPAccIntCalc, ContactPerson, CreditLimit, CshAccruedValuation, DEVSour"& _ 
                "ce, EOYRolloverGraceMth, EQTProcess, EQTSource, Email, EndInitOffPeriod, EqtMoni"& _ 
                "torFlag, ExchangeGnLFlag, ExpFlag, ExtBnkAcc, FG1, FG2, FWDValuMethod, FXSource,"& _ 
                " Fax, FinanceYrEnd, FinanceYrStart, ForeignFlag, ForeignLiquidityCurr, FundCount"& _ 
                "ryID, FundCurrency, FundCycle, FundDesc, FundName, FundPaidUpCapital, FundPrefix"& _ 
                ", FundPrefixMap, FundSortIndex, GSTExpFlag, HiddenAdd1, HiddenAdd2, HiddenAdd3, "& _ 
                "HiddenName1, HiddenName2, IC, Inactive, InactiveDate, IncPurificationFlag, InitO"& _ 
                "ffPrice, Islamic, KWSPCode, KeyInBy, KeyInDate, LastMailDate, LimitGrp, MailFlag"& _ 
                ", ManagementFee, MaxPriceFall, MaxPriceRise, MaxTenor, MgsFlag, MirrorMstFund, M"& _ 
                "onitorFlag, NomFinanceYrEnd, PayMgtFeeFlag, PayOthFeeFlag, PaymentEntityFor, Pay"& _ 
                "mentEntityLoc, PerfFeeFreq, PerfFeeRate, PlaceFlag, PostCode, PricingCurrency, P"& _ 
                "rintPageFlag, RiskFactor, RollEOYFlag, SMFIslamic, ShadowFlag, SkipAmortAccre, Sk"& _ 
                "ipLimitCheck, SpecialValuation, StampDutyFlag, Tel, TrusteeFee, UPCapSettLeg, UP"& _ 
                "MultiClassType, UTFlag, ValuationMethod, Website, WithdrawalFlag, qBndInvType, q"& _ 
                "CDSAcc, qCPCode, qCity, qCompanyID, qCountry, qCshCPGroup, qCshInvType, qEqtInvT"& _ 
                "ype, qFundCode, qFundType, qIndexBenchmark, qIndexBenchmarkPlus, qInvType, qManag"& _ 
                "erCode, qModalCode, qState, qStrategyCode FROM aaDORDAVIOFundSdf WHERE (qFundCode = @"& _ 
                "sFundCode)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sFundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT PricingCurrency"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOFundSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFund"& _ 
                "Code = @FundCode)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSDFTran.aaDORDAVIOFundSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = New dsSDFTran.aaDORDAVIOFundSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCode(ByVal FundCode As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundCode,String)
            End If
            Dim dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = New dsSDFTran.aaDORDAVIOFundSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByFundPrefix(ByVal FundPrefix As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (FundPrefix Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundPrefix")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundPrefix,String)
            End If
            Dim dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = New dsSDFTran.aaDORDAVIOFundSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByManager(ByVal Manager As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Manager Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Manager")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Manager,String)
            End If
            Dim dataTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = New dsSDFTran.aaDORDAVIOFundSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
    
End Namespace
