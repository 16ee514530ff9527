Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPRow
        Inherits Global.System.Data.DataRow
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BondFXN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BondFXNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondFXN' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BondFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Trusts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TrustsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trusts' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TrustsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Repo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.RepoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repo' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.RepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DevMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DevMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevMV' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DevMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthersMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthersMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthersMV' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthersMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cash' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CashFX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CashFXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashFX' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CashFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TradeDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDebtor' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TradeDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TradeCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeCreditor' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TradeCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngtDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngtDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngtDebtor' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngtDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngtCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngtCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngtCreditor' in table 'pBoAAAUPricingTrnSelectMultiClassUP'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngtCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivAccrual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DivAccrualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivAccrual' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DivAccrualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivTaxRec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DivTaxRecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivTaxRec' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DivTaxRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthDebtor' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCreditor' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.ProTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProTax' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.ProTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProDefTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.ProDefTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProDefTax' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.ProDefTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProDistri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.ProDistriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProDistri' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.ProDistriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Others() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SumCF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.SumCFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCF' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.SumCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeeBF' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngRebateBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngRebateBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngRebateBF' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TrusteeFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeeBF' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.AuditorFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFeeBF' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CustodianFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeBF' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BrokerageFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFeeBF' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCharges1BF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges1BFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges1BF' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCharges2BF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges2BFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges2BF' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LicensesFeesBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LicensesFeesBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensesFeesBF' in table 'pBoAAAUPricingTrnSelectMultiClassU"& _ 
                            "P' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LicensesFeesBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngRebate' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OneDayMngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OneDayMngRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneDayMngRebate' in table 'pBoAAAUPricingTrnSelectMultiClas"& _ 
                            "sUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OneDayMngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Distribution() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DistributionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distribution' in table 'pBoAAAUPricingTrnSelectMultiClassUP'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.DistributionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
