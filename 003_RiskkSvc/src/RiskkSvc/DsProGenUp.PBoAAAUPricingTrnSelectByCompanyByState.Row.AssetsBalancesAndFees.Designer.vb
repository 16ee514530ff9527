Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Repo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.RepoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repo' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.RepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cash' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DevMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DevMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevMV' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DevMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthersMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthersMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthersMV' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthersMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CashFX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CashFXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashFX' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CashFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TradeCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeCreditor' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TradeCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngtDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngtDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngtDebtor' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngtDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TradeDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDebtor' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TradeDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngtCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngtCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngtCreditor' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngtCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivAccrual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DivAccrualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivAccrual' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DivAccrualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivTaxRec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DivTaxRecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivTaxRec' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DivTaxRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthDebtor' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCreditor' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProTax' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProDefTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProDefTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProDefTax' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProDefTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProDistri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProDistriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProDistri' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProDistriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Others() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SumCF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SumCFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SumCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeeBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngRebateBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngRebateBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngRebateBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeeBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFeeBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeBF' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFeeBF' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFee' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngRebate' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OneDayMngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayMngRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneDayMngRebate' in table 'pBoAAAUPricingTrnSelectByCompanyBySt"& _ 
                            "ate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayMngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Distribution() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DistributionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distribution' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFee' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFee' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFee' in table 'pBoAAAUPricingTrnSelectByCompanyByState'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OneDayCustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayCustodianFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneDayCustodianFee' in table 'pBoAAAUPricingTrnSelectByCompany"& _ 
                            "ByState' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFee' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
