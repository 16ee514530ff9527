Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptPriceStandeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DollarRedeemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarRedeem' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DollarBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarBonus' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.GAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GAV' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.GAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EquityLoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.EquityLocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquityLoc' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.EquityLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EquityFXN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.EquityFXNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquityFXN' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.EquityFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BondLoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BondLocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondLoc' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BondLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BondFXN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BondFXNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondFXN' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BondFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Trusts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TrustsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trusts' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TrustsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Repo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.RepoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repo' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.RepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DevMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DevMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevMV' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DevMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthersMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OthersMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthersMV' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OthersMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cash' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CashFX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CashFXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashFX' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CashFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TradeDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDebtor' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TradeDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TradeCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeCreditor' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TradeCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngtDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.MngtDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngtDebtor' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MngtDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngtCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.MngtCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngtCreditor' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MngtCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivAccrual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DivAccrualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivAccrual' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DivAccrualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivTaxRec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DivTaxRecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivTaxRec' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DivTaxRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OthDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthDebtor' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OthDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OthCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCreditor' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OthCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.ProTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProTax' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ProTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProDefTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.ProDefTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProDefTax' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ProDefTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProDistri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.ProDistriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProDistri' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ProDistriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Others() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OthersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SumCF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SumCFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SumCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.MngFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeeBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngRebateBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.MngRebateBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngRebateBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TrusteeFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeeBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.AuditorFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFeeBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CustodianFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BrokerageFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFeeBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.MngFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFee' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.MngRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngRebate' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFee1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TrusteeFee1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFee1' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TrusteeFee1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.AuditorFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFee' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.AuditorFeeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
