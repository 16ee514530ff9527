Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetMissOutMaturedCshHoldingToGenerateMaturity As spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'spGetMissOutMaturedCshHoldingTo"& _ 
                            "GenerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                            "teMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                            "teMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValGains' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckValReturn' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueYTM' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRAccruedInt' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRAccruedInt' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRAmortAccre' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRAmortAccre' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diminution' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRDiminution' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRDiminution' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRank' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturi"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Board() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Board' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseCycle' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BndCalc_c' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExFaceValue' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExPreAcq' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExPreAcqSC' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreAcqSC' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestValue' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaHedgeTagKey' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                            "teMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
