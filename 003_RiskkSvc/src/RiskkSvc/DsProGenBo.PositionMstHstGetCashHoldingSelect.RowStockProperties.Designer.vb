Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetCashHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.fPriceMultipleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fPriceMultiple' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.fRefPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fRefPrice' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelec"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.iDeltaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDelta' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelec"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qEqtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qEqtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qBndLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qCshLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qCshLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qDerLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qDerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ISINCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelec"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.IssuedSizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qIssuerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr3() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvBoDORDAVIOPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.InactiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelec"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.StockCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.LowCostMVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ListedFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.IslamicFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr4() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr4' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr5() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr5' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr6() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr6' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.Expr6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCshType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qCshTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshType' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.qCshTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ForeignBnk() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ForeignBnkColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForeignBnk' in table 'pvBoDORDAVIOPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.ForeignBnkColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
