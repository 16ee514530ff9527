Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoDORDAVIOSettTranRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoDORDAVIOSettTran As pBoDORDAVIOSettTranDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CummFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummFV' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CummFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CostSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CostFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CummCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummCost' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CummCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.SCGrossProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCGrossProceed' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.SCGrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranSCControlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranSCControl' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccSCControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccSCControl' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.SCNetProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCNetProceed' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccSCNetProceedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccSCNetProceed' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranProceed' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccProceedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccProceed' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranBuyCapitalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranBuyCapital' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccCapitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccCapital' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranIncomeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranIncome' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccTIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccTI' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranGains' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccGain' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranAmortAccreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranAmortAccre' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccAmortAccre' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranPreAcq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranPreAcqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranPreAcq' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccPreAcq() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccPreAcqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccPreAcq' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranExpenses' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccExpenses' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.TranFXGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranFXGnL' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.AccFXGnLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccFXGnL' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.AccFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.MarriedDealColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarriedDeal' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.MarriedDealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.BrokerageFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFee' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.ClearingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClearingFee' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.StampDutyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StampDuty' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.OtherFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherFee' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.VATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAT' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.GSTRevChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRevCharge' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CustodianFeeCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeCC' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CustodianFeeFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeFC' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CustodianCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianCode' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CustDebitGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustDebitGL' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoDORDAVIOSettTran.CustCreditGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustCreditGL' in table 'pBoDORDAVIOSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoDORDAVIOSettTran.CustCreditGLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
