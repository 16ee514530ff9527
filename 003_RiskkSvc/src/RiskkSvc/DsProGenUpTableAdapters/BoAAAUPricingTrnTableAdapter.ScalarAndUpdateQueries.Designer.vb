Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProGenUpTableAdapters
    
    Partial Public Class BoAAAUPricingTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal LastValDate As Date,  _
                    ByVal Frequency As Integer,  _
                    ByVal BuyPrice As Decimal,  _
                    ByVal SellPrice As Decimal,  _
                    ByVal ValPrice As Decimal,  _
                    ByVal ValPriceBF As Decimal,  _
                    ByVal ValPriceB4Dist As Decimal,  _
                    ByVal GrossPerfFeePrice As Decimal,  _
                    ByVal HWM As Decimal,  _
                    ByVal HWMDate As Date,  _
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
                    ByVal NAVAdj As Decimal,  _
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
                    ByVal PerfFeeBF As Decimal,  _
                    ByVal GSTRevChargeBF As Decimal,  _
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
                    ByVal PerfFee As Decimal,  _
                    ByVal PerfFeeC As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal GSTMngFee As Decimal,  _
                    ByVal GSTTrusteeFee As Decimal,  _
                    ByVal GSTAuditorFee As Decimal,  _
                    ByVal GSTCustodianFee As Decimal,  _
                    ByVal GSTBrokerageFee As Decimal,  _
                    ByVal GSTOthCharges1 As Decimal,  _
                    ByVal GSTOthCharges2 As Decimal,  _
                    ByVal GSTLicensesFees As Decimal,  _
                    ByVal GSTPerfFee As Decimal,  _
                    ByVal GSTPerfFeeC As Decimal,  _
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
                    ByVal CustodianFeeAmt As Decimal,  _
                    ByVal BrokerageFeeRate As String,  _
                    ByVal OthCharges1Rate As String,  _
                    ByVal OthCharges2Rate As Decimal,  _
                    ByVal LicenseFeeRate As String,  _
                    ByVal PerfFeeRate As Decimal,  _
                    ByVal HurdleRate As Decimal,  _
                    ByVal GSTFeeRate As Decimal,  _
                    ByVal OtherFeeAmt As Decimal,  _
                    ByVal MinTrusteeFeeAmt As Decimal,  _
                    ByVal BenchmarkIndex As String,  _
                    ByVal BuySellDiff As Decimal,  _
                    ByVal FeeCalcMethod As String,  _
                    ByVal TaxCalcMethod As String,  _
                    ByVal RebateMethod As String,  _
                    ByVal UnitCreationMethod As String,  _
                    ByVal PerfFeeCalcMethod As String,  _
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
                    ByVal OvrGSTRevCharge As Decimal,  _
                    ByVal OvrBrokerageFee As Decimal,  _
                    ByVal OvrPerfFee As Decimal,  _
                    ByVal OvrPerfFeeC As Decimal,  _
                    ByVal OvrBuyPrice As Decimal,  _
                    ByVal OvrMCR As Double,  _
                    ByVal GSTFlagMngFee As Boolean,  _
                    ByVal GSTFlagTrusteeFee As Boolean,  _
                    ByVal GSTFlagCustodianFee As Boolean,  _
                    ByVal GSTFlagAuditorFee As Boolean,  _
                    ByVal GSTFlagOthCharges1 As Boolean,  _
                    ByVal GSTFlagOthCharges2 As Boolean,  _
                    ByVal GSTFlagLicenseFee As Boolean,  _
                    ByVal GSTFlagBrokerageFee As Boolean,  _
                    ByVal GSTFlagPerfFee As Boolean,  _
                    ByVal GSTFlagPerfFeeC As Boolean,  _
                    ByVal DistriStatus As String,  _
                    ByVal ExtFlag As Short,  _
                    ByVal CalcFlag As Boolean,  _
                    ByVal RefFundCode As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal UnitRatio As Double,  _
                    ByVal ExchgRate As Double,  _
                    ByVal UPMethod As Short,  _
                    ByVal LastCalculation As Date,  _
                    ByVal Remarks As String,  _
                    ByVal PublishPriceRoundOption As String,  _
                    ByVal BCC As String,  _
                    ByVal OvrHWM As Decimal,  _
                    ByVal OvrHWMDate As Date,  _
                    ByVal CrCnFXGainInClass As String,  _
                    ByVal EqualCreditAmt As Decimal,  _
                    ByVal EqualCreditUnit As Decimal,  _
                    ByVal ContRedeemAmt As Decimal,  _
                    ByVal ContRedeemUnit As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal Original_qValDate As Date,  _
                    ByVal Original_qFundCode As String) As Integer
            Return Me.Update(Original_qValDate, Original_qFundCode, LastValDate, Frequency, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, GrossPerfFeePrice, HWM, HWMDate, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, CheckVal, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, GAVx, NAV, NAVx, NAVAdj, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, DevMV, OthersMV, Cash, CashFX, TradeDebtor, TradeCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, OthCharges1BF, OthCharges2BF, LicensesFeesBF, PerfFeeBF, GSTRevChargeBF, MngFee, MngRebate, OneDayMngRebate, Distribution, TrusteeFee, AuditorFee, CustodianFee, OneDayCustodianFee, BrokerageFee, OneDayBrokerageFee, OthCharges1, OthCharges2, LicensesFees, PerfFee, PerfFeeC, GSTRevCharge, GSTMngFee, GSTTrusteeFee, GSTAuditorFee, GSTCustodianFee, GSTBrokerageFee, GSTOthCharges1, GSTOthCharges2, GSTLicensesFees, GSTPerfFee, GSTPerfFeeC, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, CustodianFeeAmt, BrokerageFeeRate, OthCharges1Rate, OthCharges2Rate, LicenseFeeRate, PerfFeeRate, HurdleRate, GSTFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, PerfFeeCalcMethod, UnitCreationSettLag, UnitCancellationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, OvrDistribution, OvrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrLicenseFee, OvrGSTRevCharge, OvrBrokerageFee, OvrPerfFee, OvrPerfFeeC, OvrBuyPrice, OvrMCR, GSTFlagMngFee, GSTFlagTrusteeFee, GSTFlagCustodianFee, GSTFlagAuditorFee, GSTFlagOthCharges1, GSTFlagOthCharges2, GSTFlagLicenseFee, GSTFlagBrokerageFee, GSTFlagPerfFee, GSTFlagPerfFeeC, DistriStatus, ExtFlag, CalcFlag, RefFundCode, qCurrencyCode, UnitRatio, ExchgRate, UPMethod, LastCalculation, Remarks, PublishPriceRoundOption, BCC, OvrHWM, OvrHWMDate, CrCnFXGainInClass, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, KeyInDate, KeyInBy, Original_qValDate, Original_qFundCode)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Delete], false)>  _
        Public Overloads Overridable Function DeleteByValDateByFund(ByVal Original_qValDate As Date, ByVal Original_qFundCode As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Original_qValDate,Date)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                command.Parameters(1).Value = CType(Original_qFundCode,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetDistribution( _
                    ByVal FundCode As String,  _
                    ByVal TDate As Date,  _
                    ByVal YDate As Date) As Global.System.Nullable(Of Decimal)
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                command.Parameters(0).Value = CType(FundCode,String)
            End If
            command.Parameters(1).Value = CType(TDate,Date)
            command.Parameters(2).Value = CType(YDate,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Decimal)()
            Else
                Return New Global.System.Nullable(Of Decimal)(CType(returnValue,Decimal))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetDistribution840000( _
                    ByVal FundCode As String,  _
                    ByVal TDate As Date,  _
                    ByVal YDate As Date) As Global.System.Nullable(Of Decimal)
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                command.Parameters(0).Value = CType(FundCode,String)
            End If
            command.Parameters(1).Value = CType(TDate,Date)
            command.Parameters(2).Value = CType(YDate,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Decimal)()
            Else
                Return New Global.System.Nullable(Of Decimal)(CType(returnValue,Decimal))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetLstVal( _
                    ByVal CurDate As Global.System.Nullable(Of Date),  _
                    ByVal FundCode As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(9)
            If (CurDate.HasValue = true) Then
                command.Parameters(1).Value = CType(CurDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FundCode Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(FundCode,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function pBoAAAUPricingTrnUpdateDynamic(ByVal Column As String, ByVal Value As String, ByVal Fund As String, ByVal _Date As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(10)
            If (Column Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Column,String)
            End If
            If (Value Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Value,String)
            End If
            If (Fund Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Fund,String)
            End If
            If (_Date.HasValue = true) Then
                command.Parameters(4).Value = CType(_Date.Value,Date)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateFeeFormula( _
                    ByVal ManagementFee As String,  _
                    ByVal TrusteeFee As String,  _
                    ByVal CustodianFee As String,  _
                    ByVal BrokerageFee As String,  _
                    ByVal MngRebate As String,  _
                    ByVal LicensesFee As String,  _
                    ByVal PFundCode As String,  _
                    ByVal ValDate As Date) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(11)
            If (ManagementFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManagementFee")
            Else
                command.Parameters(0).Value = CType(ManagementFee,String)
            End If
            If (TrusteeFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrusteeFee")
            Else
                command.Parameters(1).Value = CType(TrusteeFee,String)
            End If
            If (CustodianFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustodianFee")
            Else
                command.Parameters(2).Value = CType(CustodianFee,String)
            End If
            If (BrokerageFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrokerageFee")
            Else
                command.Parameters(3).Value = CType(BrokerageFee,String)
            End If
            If (MngRebate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MngRebate")
            Else
                command.Parameters(4).Value = CType(MngRebate,String)
            End If
            If (LicensesFee Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LicensesFee")
            Else
                command.Parameters(5).Value = CType(LicensesFee,String)
            End If
            If (PFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PFundCode")
            Else
                command.Parameters(6).Value = CType(PFundCode,String)
            End If
            command.Parameters(7).Value = CType(ValDate,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateTrnByDateByFund( _
                    ByVal UnitCreationMethod As String,  _
                    ByVal BuySellDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal CloseFlag As String,  _
                    ByVal MinTrusteeFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal OtherFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal FeeCalcMethod As String,  _
                    ByVal BenchmarkIndex As String,  _
                    ByVal TaxCalcMethod As String,  _
                    ByVal RebateMethod As String,  _
                    ByVal CustodianFeeRate As Global.System.Nullable(Of Decimal),  _
                    ByVal AuditorFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal TrusteeFeeRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MngFeeRate As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxRate As Global.System.Nullable(Of Decimal),  _
                    ByVal BrokerageFeeRate As Global.System.Nullable(Of Decimal),  _
                    ByVal FundCode As String,  _
                    ByVal ValDate As Global.System.Nullable(Of Date),  _
                    ByVal DistriStatus As String,  _
                    ByVal OthCharges1Rate As Global.System.Nullable(Of Decimal),  _
                    ByVal OthCharges2Rate As Global.System.Nullable(Of Decimal),  _
                    ByVal LicenseFeeRate As Global.System.Nullable(Of Decimal),  _
                    ByVal GSTFeeRate As Global.System.Nullable(Of Decimal)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(12)
            If (UnitCreationMethod Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(UnitCreationMethod,String)
            End If
            If (BuySellDiff.HasValue = true) Then
                command.Parameters(2).Value = CType(BuySellDiff.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CloseFlag Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(CloseFlag,String)
            End If
            If (MinTrusteeFeeAmt.HasValue = true) Then
                command.Parameters(4).Value = CType(MinTrusteeFeeAmt.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OtherFeeAmt.HasValue = true) Then
                command.Parameters(5).Value = CType(OtherFeeAmt.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (FeeCalcMethod Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(FeeCalcMethod,String)
            End If
            If (BenchmarkIndex Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(BenchmarkIndex,String)
            End If
            If (TaxCalcMethod Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(TaxCalcMethod,String)
            End If
            If (RebateMethod Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(RebateMethod,String)
            End If
            If (CustodianFeeRate.HasValue = true) Then
                command.Parameters(10).Value = CType(CustodianFeeRate.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (AuditorFeeAmt.HasValue = true) Then
                command.Parameters(11).Value = CType(AuditorFeeAmt.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TrusteeFeeRate.HasValue = true) Then
                command.Parameters(12).Value = CType(TrusteeFeeRate.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MngFeeRate.HasValue = true) Then
                command.Parameters(13).Value = CType(MngFeeRate.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TaxRate.HasValue = true) Then
                command.Parameters(14).Value = CType(TaxRate.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (BrokerageFeeRate.HasValue = true) Then
                command.Parameters(15).Value = CType(BrokerageFeeRate.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (FundCode Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(FundCode,String)
            End If
            If (ValDate.HasValue = true) Then
                command.Parameters(17).Value = CType(ValDate.Value,Date)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DistriStatus Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(DistriStatus,String)
            End If
            If (OthCharges1Rate.HasValue = true) Then
                command.Parameters(19).Value = CType(OthCharges1Rate.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (OthCharges2Rate.HasValue = true) Then
                command.Parameters(20).Value = CType(OthCharges2Rate.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LicenseFeeRate.HasValue = true) Then
                command.Parameters(21).Value = CType(LicenseFeeRate.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (GSTFeeRate.HasValue = true) Then
                command.Parameters(22).Value = CType(GSTFeeRate.Value,Decimal)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
