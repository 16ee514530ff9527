Namespace RiskkSvc
Partial Public Class dsProRskPa
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spBondAnalyticsRow
        Inherits Global.System.Data.DataRow
        
        Private tablespBondAnalytics As spBondAnalyticsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CleanMVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.CleanMVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CleanMVFC' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.CleanMVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablespBondAnalytics.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablespBondAnalytics.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablespBondAnalytics.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablespBondAnalytics.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablespBondAnalytics.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablespBondAnalytics.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablespBondAnalytics.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablespBondAnalytics.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Coupon() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.CouponColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.CouponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExcelBasis() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ExcelBasisColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcelBasis' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ExcelBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Frequency() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.FrequencyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Frequency' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.LCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tenor() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.TenorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenor' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.TenorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MDuration() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.MDurationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDuration' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.MDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PVBP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.PVBPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVBP' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.PVBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Convexity() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ConvexityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Convexity' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ConvexityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property YieldSpread() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.YieldSpreadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YieldSpread' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.YieldSpreadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property YieldSpreadM3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.YieldSpreadM3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YieldSpreadM3' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.YieldSpreadM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property YieldSpreadM6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.YieldSpreadM6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YieldSpreadM6' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.YieldSpreadM6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property YieldSpreadM9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.YieldSpreadM9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YieldSpreadM9' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.YieldSpreadM9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property YieldSpreadM12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.YieldSpreadM12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YieldSpreadM12' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.YieldSpreadM12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property YieldSpreadM24() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.YieldSpreadM24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YieldSpreadM24' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.YieldSpreadM24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property YieldSpreadM36() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.YieldSpreadM36Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YieldSpreadM36' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.YieldSpreadM36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTenorM3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.MTenorM3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTenorM3' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.MTenorM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTenorM6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.MTenorM6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTenorM6' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.MTenorM6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTenorM9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.MTenorM9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTenorM9' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.MTenorM9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTenorM12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.MTenorM12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTenorM12' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.MTenorM12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTenorM24() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.MTenorM24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTenorM24' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.MTenorM24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTenorM36() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.MTenorM36Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTenorM36' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.MTenorM36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ProjPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjPrice' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ProjPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.T1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T1' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjPriceM3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ProjPriceM3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjPriceM3' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ProjPriceM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjPriceM6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ProjPriceM6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjPriceM6' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ProjPriceM6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjPriceM9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ProjPriceM9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjPriceM9' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ProjPriceM9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjPriceM12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ProjPriceM12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjPriceM12' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ProjPriceM12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjPriceM24() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ProjPriceM24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjPriceM24' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ProjPriceM24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ProjPriceM36() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.ProjPriceM36Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjPriceM36' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.ProjPriceM36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BHRM3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.BHRM3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BHRM3' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.BHRM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BHRM6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.BHRM6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BHRM6' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.BHRM6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BHRM9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespBondAnalytics.BHRM9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BHRM9' in table 'spBondAnalytics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespBondAnalytics.BHRM9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
