Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect As pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qStockCode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode1' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qStockCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qEqtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qEqtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qBndLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qCshLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qCshLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qDerLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qDerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.ISINCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.ComplianceAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComplianceAssetClass' in table 'pvBoDORDAVIOPositionMstHstGetEqtH"& _ 
                            "oldingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelec"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProductType1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qProductType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType1' in table 'pvBoDORDAVIOPositionMstHstGetEqtHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qProductType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.IssuedSizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qIssuerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIntSector1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qIntSector1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector1' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qIntSector1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvBoDORDAVIOPositionMstHstGetEqtHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvBoDORDAVIOPositionMstHstGetEqtHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.InactiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.StockCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.LowCostMVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.ListedFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.IslamicFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.KeyInDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate1' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.KeyInDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.KeyInBy1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy1' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.KeyInBy1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RebatableFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.RebatableFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebatableFlag' in table 'pvBoDORDAVIOPositionMstHstGetEqtHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.RebatableFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.RebateFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateFeeRate' in table 'pvBoDORDAVIOPositionMstHstGetEqtHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.RebateFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDSource() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.IDSourceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDSource' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.IDSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEqtLink1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qEqtLink1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink1' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.qEqtLink1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaidUpCapital() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.PaidUpCapitalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidUpCapital' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingS"& _ 
                            "elect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.PaidUpCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitTrust() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.UnitTrustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitTrust' in table 'pvBoDORDAVIOPositionMstHstGetEqtHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.UnitTrustColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
