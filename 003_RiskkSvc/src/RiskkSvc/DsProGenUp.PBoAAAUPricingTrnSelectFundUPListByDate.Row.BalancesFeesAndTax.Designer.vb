Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectFundUPListByDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAUPricingTrnSelectFundUPListByDate As pBoAAAUPricingTrnSelectFundUPListByDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthersMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthersMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthersMV' in table 'pBoAAAUPricingTrnSelectFundUPListByDate'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthersMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CashFX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CashFXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashFX' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CashFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TradeCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeCreditor' in table 'pBoAAAUPricingTrnSelectFundUPListB"& _ 
                            "yDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TradeCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngtDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngtDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngtDebtor' in table 'pBoAAAUPricingTrnSelectFundUPListByDa"& _ 
                            "te' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngtDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TradeDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDebtor' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TradeDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngtCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngtCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngtCreditor' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngtCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivAccrual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DivAccrualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivAccrual' in table 'pBoAAAUPricingTrnSelectFundUPListByDa"& _ 
                            "te' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DivAccrualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivTaxRec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DivTaxRecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivTaxRec' in table 'pBoAAAUPricingTrnSelectFundUPListByDat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DivTaxRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthDebtor' in table 'pBoAAAUPricingTrnSelectFundUPListByDat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCreditor' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.ProTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProTax' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.ProTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProDefTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.ProDefTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProDefTax' in table 'pBoAAAUPricingTrnSelectFundUPListByDat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.ProDefTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProDistri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.ProDistriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProDistri' in table 'pBoAAAUPricingTrnSelectFundUPListByDat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.ProDistriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Others() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others' in table 'pBoAAAUPricingTrnSelectFundUPListByDate"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SumCF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.SumCFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCF' in table 'pBoAAAUPricingTrnSelectFundUPListByDate'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.SumCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeeBF' in table 'pBoAAAUPricingTrnSelectFundUPListByDat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngRebateBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngRebateBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngRebateBF' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TrusteeFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeeBF' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.AuditorFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFeeBF' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CustodianFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeBF' in table 'pBoAAAUPricingTrnSelectFundUPLis"& _ 
                            "tByDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.BrokerageFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFeeBF' in table 'pBoAAAUPricingTrnSelectFundUPList"& _ 
                            "ByDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFee' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngRebate' in table 'pBoAAAUPricingTrnSelectFundUPListByD"& _ 
                            "ate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TrusteeFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFee' in table 'pBoAAAUPricingTrnSelectFundUPListByDa"& _ 
                            "te' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.AuditorFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFee' in table 'pBoAAAUPricingTrnSelectFundUPListByD"& _ 
                            "ate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.AuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CustodianFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFee' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.BrokerageFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFee' in table 'pBoAAAUPricingTrnSelectFundUPListByD"& _ 
                            "ate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxAllowExp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxAllowExpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAllowExp' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                            "Date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxAllowExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxGrossIncomeChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxGrossIncomeChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxGrossIncomeChrg' in table 'pBoAAAUPricingTrnSelectFundUP"& _ 
                            "ListByDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxGrossIncomeChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxAggregrateGrossInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxAggregrateGrossIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAggregrateGrossInc' in table 'pBoAAAUPricingTrnSelectFun"& _ 
                            "dUPListByDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxAggregrateGrossIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxInc' in table 'pBoAAAUPricingTrnSelectFundUPListByDate'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxIncToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxIncTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxIncToday' in table 'pBoAAAUPricingTrnSelectFundUPListByD"& _ 
                            "ate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TaxIncTodayColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
