Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsExchg' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsExchg' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ValGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValGains' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CheckValReturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckValReturn' in table 'pvBoDORDAVIOPositionMstHstGetCashHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.RatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.PriceCurrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ValueYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueYTM' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvBoDORDAVIOPositionMstHstGetCashHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRAccruedInt' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRAccruedInt' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pvBoDORDAVIOPositionMstHstGetCashHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRAmortAccre' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRAmortAccre' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DiminutionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diminution' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSe"& _ 
                            "lect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DRDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRDiminution' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CRDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRDiminution' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qBankAccNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qIntSectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingS"& _ 
                            "elect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qRankColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRank' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Board() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.BoardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Board' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.BoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CloseCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseCycle' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.LCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.BndCalc_cColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BndCalc_c' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.BndCalc_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ExFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExFaceValue' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ExPreAcqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExPreAcq' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ExPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ExPreAcqSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExPreAcqSC' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingS"& _ 
                            "elect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.PreAcqSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreAcqSC' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.TestValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestValue' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.vaHedgeTagKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaHedgeTagKey' in table 'pvBoDORDAVIOPositionMstHstGetCashHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.iMultiEvtFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iMultiEvtFlag' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
