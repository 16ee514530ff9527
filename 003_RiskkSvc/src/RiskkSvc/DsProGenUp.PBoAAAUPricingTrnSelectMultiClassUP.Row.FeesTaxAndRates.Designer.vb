Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TrusteeFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " &  _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.AuditorFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is " &  _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.AuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CustodianFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' " &  _
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OneDayCustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OneDayCustodianFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneDayCustodianFee' in table 'pBoAAAUPricingTrnSelectMultiCla"& _ 
                            "ssUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OneDayCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BrokerageFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFee' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OneDayBrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OneDayBrokerageFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneDayBrokerageFee' in table 'pBoAAAUPricingTrnSelectMultiCla"& _ 
                            "ssUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OneDayBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCharges1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges1' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCharges2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges2' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LicensesFees() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LicensesFeesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensesFees' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LicensesFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxAllowExp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxAllowExpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAllowExp' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxAllowExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxGrossIncomeChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxGrossIncomeChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxGrossIncomeChrg' in table 'pBoAAAUPricingTrnSelectMultiCla"& _ 
                            "ssUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxGrossIncomeChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxAggregrateGrossInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxAggregrateGrossIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAggregrateGrossInc' in table 'pBoAAAUPricingTrnSelectMult"& _ 
                            "iClassUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxAggregrateGrossIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxInc' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxIncToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxIncTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxIncToday' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxIncTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxDefToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxDefTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDefToday' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxDefTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FXDivDebtors() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FXDivDebtorsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FXDivDebtors' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FXDivDebtorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FXDebtors() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FXDebtorsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FXDebtors' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FXDebtorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FXCreditors() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FXCreditorsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FXCreditors' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FXCreditorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeeRate' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MngFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TrusteeFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeeRate' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.TrusteeFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFeeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.AuditorFeeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFeeAmt' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.AuditorFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CustodianFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeRate' in table 'pBoAAAUPricingTrnSelectMultiClas"& _ 
                            "sUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CustodianFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BrokerageFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFeeRate' in table 'pBoAAAUPricingTrnSelectMultiCla"& _ 
                            "ssUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BrokerageFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCharges1Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges1RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges1Rate' in table 'pBoAAAUPricingTrnSelectMultiClass"& _ 
                            "UP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OthCharges2Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges2RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges2Rate' in table 'pBoAAAUPricingTrnSelectMultiClass"& _ 
                            "UP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OthCharges2RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LicenseFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LicenseFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseFeeRate' in table 'pBoAAAUPricingTrnSelectMultiClassU"& _ 
                            "P' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LicenseFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GSTFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.GSTFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTFeeRate' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.GSTFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OtherFeeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OtherFeeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherFeeAmt' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.OtherFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MinTrusteeFeeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MinTrusteeFeeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinTrusteeFeeAmt' in table 'pBoAAAUPricingTrnSelectMultiClass"& _ 
                            "UP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.MinTrusteeFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BenchmarkIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BenchmarkIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenchmarkIndex' in table 'pBoAAAUPricingTrnSelectMultiClassU"& _ 
                            "P' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BenchmarkIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuySellDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BuySellDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuySellDiff' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BuySellDiffColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
