Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptPriceStandeeRow
        Inherits Global.System.Data.DataRow
        
        Private tablespRptPriceStandee As spRptPriceStandeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastValDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.LastValDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastValDate' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.LastValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FrequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Frequency' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BuyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyPrice' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BuyPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SellPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SellPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellPrice' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SellPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.ValPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValPrice' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ValPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValPriceBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.ValPriceBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValPriceBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ValPriceBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValPriceB4Dist() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.ValPriceB4DistColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValPriceB4Dist' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ValPriceB4DistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecReturn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SecReturnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecReturn' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SecReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BenchReturn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BenchReturnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenchReturn' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BenchReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PriceChange() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.PriceChangeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChange' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PriceChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PriceChangeChk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.PriceChangeChkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChangeChk' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PriceChangeChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CshFXNGainBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CshFXNGainBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshFXNGainBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CshFXNGainBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CshFXNGain() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CshFXNGainColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshFXNGain' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CshFXNGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranPnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TranPnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranPnL' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TranPnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnrealisedGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnrealisedGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGains' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnrealisedGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAVBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.NAVBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.NAVBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ManJournal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.ManJournalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManJournal' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ManJournalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckZero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckZeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZero' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FaceValueBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FaceValueBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValueBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FaceValueBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValue' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FaceValueTran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FaceValueTranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValueTran' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FaceValueTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecCostBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SecCostBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SecCostBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SecCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCost' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SecCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecCostTran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SecCostTranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostTran' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SecCostTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckZeroAll() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckZeroAllColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZeroAll' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckZeroAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckTB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckTBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckTB' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckBS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckBSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBS' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckBFTB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckBFTBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBFTB' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckBFTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TotalUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnits' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalUnitsBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TotalUnitsBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnitsBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TotalUnitsBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitsCreatedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsCreated' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitsReInvestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReInvest' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitsRedeemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsRedeem' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitsBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DollarCreatedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarCreated' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DollarReinvestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarReinvest' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DollarReinvestColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
