Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptPriceStandeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CustodianFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFee' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BrokerageFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFee' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxAllowExp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TaxAllowExpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAllowExp' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TaxAllowExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxGrossIncomeChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TaxGrossIncomeChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxGrossIncomeChrg' in table 'spRptPriceStandee' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TaxGrossIncomeChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxAggregrateGrossInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TaxAggregrateGrossIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAggregrateGrossInc' in table 'spRptPriceStandee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TaxAggregrateGrossIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TaxIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxInc' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TaxIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxIncToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TaxIncTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxIncToday' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TaxIncTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxDefToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TaxDefTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDefToday' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TaxDefTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FXDivDebtors() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FXDivDebtorsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FXDivDebtors' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FXDivDebtorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FXDebtors() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FXDebtorsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FXDebtors' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FXDebtorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FXCreditors() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FXCreditorsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FXCreditors' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FXCreditorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MngFeeRate() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.MngFeeRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeeRate' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MngFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFeeRate() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TrusteeFeeRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeeRate' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TrusteeFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuditorFeeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.AuditorFeeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorFeeAmt' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.AuditorFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeRate() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CustodianFeeRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeRate' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CustodianFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFeeRate() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BrokerageFeeRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFeeRate' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BrokerageFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OtherFeeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OtherFeeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherFeeAmt' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OtherFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MinTrusteeFeeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.MinTrusteeFeeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinTrusteeFeeAmt' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.MinTrusteeFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BenchmarkIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BenchmarkIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenchmarkIndex' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BenchmarkIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuySellDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BuySellDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuySellDiff' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BuySellDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FeeCalcMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FeeCalcMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeeCalcMethod' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FeeCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxCalcMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TaxCalcMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCalcMethod' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TaxCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RebateMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.RebateMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateMethod' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.RebateMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitCreationMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitCreationMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitCreationMethod' in table 'spRptPriceStandee' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitCreationMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitCreationSettLag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitCreationSettLagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitCreationSettLag' in table 'spRptPriceStandee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitCreationSettLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloseFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CloseFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseFlag' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CloseFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PubPriceRnding() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.PubPriceRndingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PubPriceRnding' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PubPriceRndingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OvrMngFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OvrMngFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrMngFee' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OvrMngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OvrMngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OvrMngRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrMngRebate' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OvrMngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OvrTrusteeFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OvrTrusteeFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTrusteeFee' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OvrTrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OvrCustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OvrCustodianFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrCustodianFee' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OvrCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OvrTaxIncToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OvrTaxIncTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTaxIncToday' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OvrTaxIncTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OvrTaxDefToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.OvrTaxDefTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTaxDefToday' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.OvrTaxDefTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DistriStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DistriStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DistriStatus' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DistriStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cycle2Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.Cycle2DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cycle2Date' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.Cycle2DateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
