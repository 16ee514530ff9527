Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvBoDORDAVIOPositionMstHstGetDerHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qStockCode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode1' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qStockCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qEqtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qEqtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qBndLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qCshLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qCshLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qDerLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qDerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.ISINCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.ComplianceAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComplianceAssetClass' in table 'pvBoDORDAVIOPositionMstHstGetD"& _ 
                            "erHoldingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProductType1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qProductType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType1' in table 'pvBoDORDAVIOPositionMstHstGetDerHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qProductType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.IssuedSizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qIssuerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingS"& _ 
                            "elect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIntSector1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qIntSector1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector1' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qIntSector1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldi"& _ 
                            "ngSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldi"& _ 
                            "ngSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.InactiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.StockCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.LowCostMVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.ListedFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.IslamicFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.KeyInDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate1' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.KeyInDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.KeyInBy1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy1' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.KeyInBy1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RebatableFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.RebatableFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebatableFlag' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldi"& _ 
                            "ngSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.RebatableFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.RebateFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateFeeRate' in table 'pvBoDORDAVIOPositionMstHstGetDerHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.RebateFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDSource() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.IDSourceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDSource' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.IDSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qDerLink1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qDerLink1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink1' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qDerLink1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qStockCode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode2' in table 'pvBoDORDAVIOPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qStockCode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qDerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerType' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qDerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Exchange() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.ExchangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exchange' in table 'pvBoDORDAVIOPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.ExchangeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
