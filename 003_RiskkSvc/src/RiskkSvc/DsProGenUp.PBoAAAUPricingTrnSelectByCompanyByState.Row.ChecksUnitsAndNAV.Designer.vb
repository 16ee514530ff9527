Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAUPricingTrnSelectByCompanyByState As pBoAAAUPricingTrnSelectByCompanyByStateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAVBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ManJournal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ManJournalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManJournal' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ManJournalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckZero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZero' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FaceValueBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValueBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValue' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FaceValueTran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueTranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValueTran' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecCostBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCost' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecCostTran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostTranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostTran' in table 'pBoAAAUPricingTrnSelectByCompanyByState'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckZeroAll() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroAllColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZeroAll' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckTB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckTBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckTB' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckBS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBS' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckBFTB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBFTBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBFTB' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBFTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckVal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckValColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckVal' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnits' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalUnitsBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnitsBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsCreatedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsCreated' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsReInvestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReInvest' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsRedeemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsRedeem' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'pBoAAAUPricingTrnSelectByCompanyByState'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarCreatedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarCreated' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarReinvestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarReinvest' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                            "tate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarRedeemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarRedeem' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarBonus' in table 'pBoAAAUPricingTrnSelectByCompanyByState'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GAV' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GAVx() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GAVx' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAVx() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVx' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EquityLoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.EquityLocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquityLoc' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.EquityLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EquityFXN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.EquityFXNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquityFXN' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.EquityFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BondLoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BondLocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondLoc' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BondLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BondFXN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BondFXNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondFXN' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BondFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Trusts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrustsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trusts' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrustsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
