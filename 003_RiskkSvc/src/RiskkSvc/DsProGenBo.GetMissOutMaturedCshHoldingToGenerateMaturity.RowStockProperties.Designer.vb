Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iMultiEvtFlag' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                            "erateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fPriceMultiple' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                            "erateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fRefPrice' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDelta' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr3() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecKeyInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecKeyInDate' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecKeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecKeyInBy' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCshLink1() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLink1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink1' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLink1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCPCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
