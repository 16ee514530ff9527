Namespace RiskkSvc.DsProGenUpTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pBoAAAUPricingTrnSelectMultiClassUPTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "pBoAAAUPricingTrnSelectMultiClassUP"
            tableMapping.ColumnMappings.Add("FundName", "FundName")
            tableMapping.ColumnMappings.Add("UTFlag", "UTFlag")
            tableMapping.ColumnMappings.Add("FundCycle", "FundCycle")
            tableMapping.ColumnMappings.Add("qValDate", "qValDate")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("LastValDate", "LastValDate")
            tableMapping.ColumnMappings.Add("Frequency", "Frequency")
            tableMapping.ColumnMappings.Add("BuyPrice", "BuyPrice")
            tableMapping.ColumnMappings.Add("SellPrice", "SellPrice")
            tableMapping.ColumnMappings.Add("ValPrice", "ValPrice")
            tableMapping.ColumnMappings.Add("ValPriceBF", "ValPriceBF")
            tableMapping.ColumnMappings.Add("ValPriceB4Dist", "ValPriceB4Dist")
            tableMapping.ColumnMappings.Add("SecReturn", "SecReturn")
            tableMapping.ColumnMappings.Add("BenchReturn", "BenchReturn")
            tableMapping.ColumnMappings.Add("PriceChange", "PriceChange")
            tableMapping.ColumnMappings.Add("PriceChangeChk", "PriceChangeChk")
            tableMapping.ColumnMappings.Add("CshFXNGainBF", "CshFXNGainBF")
            tableMapping.ColumnMappings.Add("CshFXNGain", "CshFXNGain")
            tableMapping.ColumnMappings.Add("TranPnL", "TranPnL")
            tableMapping.ColumnMappings.Add("UnrealisedGains", "UnrealisedGains")
            tableMapping.ColumnMappings.Add("NAVBF", "NAVBF")
            tableMapping.ColumnMappings.Add("ManJournal", "ManJournal")
            tableMapping.ColumnMappings.Add("CheckZero", "CheckZero")
            tableMapping.ColumnMappings.Add("FaceValueBF", "FaceValueBF")
            tableMapping.ColumnMappings.Add("FaceValue", "FaceValue")
            tableMapping.ColumnMappings.Add("FaceValueTran", "FaceValueTran")
            tableMapping.ColumnMappings.Add("SecCostBF", "SecCostBF")
            tableMapping.ColumnMappings.Add("SecCost", "SecCost")
            tableMapping.ColumnMappings.Add("SecCostTran", "SecCostTran")
            tableMapping.ColumnMappings.Add("CheckZeroAll", "CheckZeroAll")
            tableMapping.ColumnMappings.Add("CheckTB", "CheckTB")
            tableMapping.ColumnMappings.Add("CheckBS", "CheckBS")
            tableMapping.ColumnMappings.Add("CheckBFTB", "CheckBFTB")
            tableMapping.ColumnMappings.Add("TotalUnits", "TotalUnits")
            tableMapping.ColumnMappings.Add("TotalUnitsBF", "TotalUnitsBF")
            tableMapping.ColumnMappings.Add("UnitsCreated", "UnitsCreated")
            tableMapping.ColumnMappings.Add("UnitsReInvest", "UnitsReInvest")
            tableMapping.ColumnMappings.Add("UnitsRedeem", "UnitsRedeem")
            tableMapping.ColumnMappings.Add("UnitsBonus", "UnitsBonus")
            tableMapping.ColumnMappings.Add("DollarCreated", "DollarCreated")
            tableMapping.ColumnMappings.Add("DollarReinvest", "DollarReinvest")
            tableMapping.ColumnMappings.Add("DollarRedeem", "DollarRedeem")
            tableMapping.ColumnMappings.Add("DollarBonus", "DollarBonus")
            tableMapping.ColumnMappings.Add("GAV", "GAV")
            tableMapping.ColumnMappings.Add("GAVx", "GAVx")
            tableMapping.ColumnMappings.Add("NAV", "NAV")
            tableMapping.ColumnMappings.Add("NAVx", "NAVx")
            tableMapping.ColumnMappings.Add("EquityLoc", "EquityLoc")
            tableMapping.ColumnMappings.Add("EquityFXN", "EquityFXN")
            tableMapping.ColumnMappings.Add("BondLoc", "BondLoc")
            tableMapping.ColumnMappings.Add("BondFXN", "BondFXN")
            tableMapping.ColumnMappings.Add("Trusts", "Trusts")
            tableMapping.ColumnMappings.Add("Repo", "Repo")
            tableMapping.ColumnMappings.Add("DevMV", "DevMV")
            tableMapping.ColumnMappings.Add("OthersMV", "OthersMV")
            tableMapping.ColumnMappings.Add("Cash", "Cash")
            tableMapping.ColumnMappings.Add("CashFX", "CashFX")
            tableMapping.ColumnMappings.Add("TradeDebtor", "TradeDebtor")
            tableMapping.ColumnMappings.Add("TradeCreditor", "TradeCreditor")
            tableMapping.ColumnMappings.Add("MngtDebtor", "MngtDebtor")
            tableMapping.ColumnMappings.Add("MngtCreditor", "MngtCreditor")
            tableMapping.ColumnMappings.Add("DivAccrual", "DivAccrual")
            tableMapping.ColumnMappings.Add("DivTaxRec", "DivTaxRec")
            tableMapping.ColumnMappings.Add("OthDebtor", "OthDebtor")
            tableMapping.ColumnMappings.Add("OthCreditor", "OthCreditor")
            tableMapping.ColumnMappings.Add("ProTax", "ProTax")
            tableMapping.ColumnMappings.Add("ProDefTax", "ProDefTax")
            tableMapping.ColumnMappings.Add("ProDistri", "ProDistri")
            tableMapping.ColumnMappings.Add("Others", "Others")
            tableMapping.ColumnMappings.Add("SumCF", "SumCF")
            tableMapping.ColumnMappings.Add("MngFeeBF", "MngFeeBF")
            tableMapping.ColumnMappings.Add("MngRebateBF", "MngRebateBF")
            tableMapping.ColumnMappings.Add("TrusteeFeeBF", "TrusteeFeeBF")
            tableMapping.ColumnMappings.Add("AuditorFeeBF", "AuditorFeeBF")
            tableMapping.ColumnMappings.Add("CustodianFeeBF", "CustodianFeeBF")
            tableMapping.ColumnMappings.Add("BrokerageFeeBF", "BrokerageFeeBF")
            tableMapping.ColumnMappings.Add("OthCharges1BF", "OthCharges1BF")
            tableMapping.ColumnMappings.Add("OthCharges2BF", "OthCharges2BF")
            tableMapping.ColumnMappings.Add("LicensesFeesBF", "LicensesFeesBF")
            tableMapping.ColumnMappings.Add("MngFee", "MngFee")
            tableMapping.ColumnMappings.Add("MngRebate", "MngRebate")
            tableMapping.ColumnMappings.Add("OneDayMngRebate", "OneDayMngRebate")
            tableMapping.ColumnMappings.Add("Distribution", "Distribution")
            tableMapping.ColumnMappings.Add("TrusteeFee", "TrusteeFee")
            tableMapping.ColumnMappings.Add("AuditorFee", "AuditorFee")
            tableMapping.ColumnMappings.Add("CustodianFee", "CustodianFee")
            tableMapping.ColumnMappings.Add("OneDayCustodianFee", "OneDayCustodianFee")
            tableMapping.ColumnMappings.Add("BrokerageFee", "BrokerageFee")
            tableMapping.ColumnMappings.Add("OneDayBrokerageFee", "OneDayBrokerageFee")
            tableMapping.ColumnMappings.Add("OthCharges1", "OthCharges1")
            tableMapping.ColumnMappings.Add("OthCharges2", "OthCharges2")
            tableMapping.ColumnMappings.Add("LicensesFees", "LicensesFees")
            tableMapping.ColumnMappings.Add("TaxAllowExp", "TaxAllowExp")
            tableMapping.ColumnMappings.Add("TaxGrossIncomeChrg", "TaxGrossIncomeChrg")
            tableMapping.ColumnMappings.Add("TaxAggregrateGrossInc", "TaxAggregrateGrossInc")
            tableMapping.ColumnMappings.Add("TaxInc", "TaxInc")
            tableMapping.ColumnMappings.Add("TaxIncToday", "TaxIncToday")
            tableMapping.ColumnMappings.Add("TaxDefToday", "TaxDefToday")
            tableMapping.ColumnMappings.Add("FXDivDebtors", "FXDivDebtors")
            tableMapping.ColumnMappings.Add("FXDebtors", "FXDebtors")
            tableMapping.ColumnMappings.Add("FXCreditors", "FXCreditors")
            tableMapping.ColumnMappings.Add("TaxRate", "TaxRate")
            tableMapping.ColumnMappings.Add("MngFeeRate", "MngFeeRate")
            tableMapping.ColumnMappings.Add("TrusteeFeeRate", "TrusteeFeeRate")
            tableMapping.ColumnMappings.Add("AuditorFeeAmt", "AuditorFeeAmt")
            tableMapping.ColumnMappings.Add("CustodianFeeRate", "CustodianFeeRate")
            tableMapping.ColumnMappings.Add("BrokerageFeeRate", "BrokerageFeeRate")
            tableMapping.ColumnMappings.Add("OthCharges1Rate", "OthCharges1Rate")
            tableMapping.ColumnMappings.Add("OthCharges2Rate", "OthCharges2Rate")
            tableMapping.ColumnMappings.Add("LicenseFeeRate", "LicenseFeeRate")
            tableMapping.ColumnMappings.Add("GSTFeeRate", "GSTFeeRate")
            tableMapping.ColumnMappings.Add("OtherFeeAmt", "OtherFeeAmt")
            tableMapping.ColumnMappings.Add("MinTrusteeFeeAmt", "MinTrusteeFeeAmt")
            tableMapping.ColumnMappings.Add("BenchmarkIndex", "BenchmarkIndex")
            tableMapping.ColumnMappings.Add("BuySellDiff", "BuySellDiff")
            tableMapping.ColumnMappings.Add("FeeCalcMethod", "FeeCalcMethod")
            tableMapping.ColumnMappings.Add("TaxCalcMethod", "TaxCalcMethod")
            tableMapping.ColumnMappings.Add("RebateMethod", "RebateMethod")
            tableMapping.ColumnMappings.Add("UnitCreationMethod", "UnitCreationMethod")
            tableMapping.ColumnMappings.Add("UnitCreationSettLag", "UnitCreationSettLag")
            tableMapping.ColumnMappings.Add("UnitCancellationSettLag", "UnitCancellationSettLag")
            tableMapping.ColumnMappings.Add("CloseFlag", "CloseFlag")
            tableMapping.ColumnMappings.Add("PubPriceRnding", "PubPriceRnding")
            tableMapping.ColumnMappings.Add("OvrMngFee", "OvrMngFee")
            tableMapping.ColumnMappings.Add("OvrMngRebate", "OvrMngRebate")
            tableMapping.ColumnMappings.Add("OvrTrusteeFee", "OvrTrusteeFee")
            tableMapping.ColumnMappings.Add("OvrCustodianFee", "OvrCustodianFee")
            tableMapping.ColumnMappings.Add("OvrTaxIncToday", "OvrTaxIncToday")
            tableMapping.ColumnMappings.Add("OvrTaxDefToday", "OvrTaxDefToday")
            tableMapping.ColumnMappings.Add("OvrDistribution", "OvrDistribution")
            tableMapping.ColumnMappings.Add("OvrAuditorFee", "OvrAuditorFee")
            tableMapping.ColumnMappings.Add("OvrOthCharges1", "OvrOthCharges1")
            tableMapping.ColumnMappings.Add("OvrOthCharges2", "OvrOthCharges2")
            tableMapping.ColumnMappings.Add("OvrLicenseFee", "OvrLicenseFee")
            tableMapping.ColumnMappings.Add("OvrBrokerageFee", "OvrBrokerageFee")
            tableMapping.ColumnMappings.Add("DistriStatus", "DistriStatus")
            tableMapping.ColumnMappings.Add("ExtFlag", "ExtFlag")
            tableMapping.ColumnMappings.Add("LastCalculation", "LastCalculation")
            tableMapping.ColumnMappings.Add("Remarks", "Remarks")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("UPMultiClassType", "UPMultiClassType")
            tableMapping.ColumnMappings.Add("BaseFundCode", "BaseFundCode")
            tableMapping.ColumnMappings.Add("qFundCode1", "qFundCode1")
            tableMapping.ColumnMappings.Add("NAVAdj", "NAVAdj")
            tableMapping.ColumnMappings.Add("GSTRevChargeBF", "GSTRevChargeBF")
            tableMapping.ColumnMappings.Add("GSTRevCharge", "GSTRevCharge")
            tableMapping.ColumnMappings.Add("OvrGSTRevCharge", "OvrGSTRevCharge")
            tableMapping.ColumnMappings.Add("OvrBuyPrice", "OvrBuyPrice")
            tableMapping.ColumnMappings.Add("GSTFlagMngFee", "GSTFlagMngFee")
            tableMapping.ColumnMappings.Add("GSTFlagTrusteeFee", "GSTFlagTrusteeFee")
            tableMapping.ColumnMappings.Add("GSTFlagCustodianFee", "GSTFlagCustodianFee")
            tableMapping.ColumnMappings.Add("GSTFlagAuditorFee", "GSTFlagAuditorFee")
            tableMapping.ColumnMappings.Add("GSTFlagOthCharges1", "GSTFlagOthCharges1")
            tableMapping.ColumnMappings.Add("GSTFlagOthCharges2", "GSTFlagOthCharges2")
            tableMapping.ColumnMappings.Add("GSTFlagLicenseFee", "GSTFlagLicenseFee")
            tableMapping.ColumnMappings.Add("GSTFlagBrokerageFee", "GSTFlagBrokerageFee")
            tableMapping.ColumnMappings.Add("CalcFlag", "CalcFlag")
            tableMapping.ColumnMappings.Add("RefFundCode", "RefFundCode")
            tableMapping.ColumnMappings.Add("qCurrencyCode", "qCurrencyCode")
            tableMapping.ColumnMappings.Add("UnitRatio", "UnitRatio")
            tableMapping.ColumnMappings.Add("ExchgRate", "ExchgRate")
            tableMapping.ColumnMappings.Add("UPMethod", "UPMethod")
            tableMapping.ColumnMappings.Add("CheckVal", "CheckVal")
            tableMapping.ColumnMappings.Add("GrossPerfFeePrice", "GrossPerfFeePrice")
            tableMapping.ColumnMappings.Add("HWM", "HWM")
            tableMapping.ColumnMappings.Add("PerfFeeBF", "PerfFeeBF")
            tableMapping.ColumnMappings.Add("PerfFee", "PerfFee")
            tableMapping.ColumnMappings.Add("GSTMngFee", "GSTMngFee")
            tableMapping.ColumnMappings.Add("GSTTrusteeFee", "GSTTrusteeFee")
            tableMapping.ColumnMappings.Add("GSTAuditorFee", "GSTAuditorFee")
            tableMapping.ColumnMappings.Add("GSTCustodianFee", "GSTCustodianFee")
            tableMapping.ColumnMappings.Add("GSTBrokerageFee", "GSTBrokerageFee")
            tableMapping.ColumnMappings.Add("GSTOthCharges1", "GSTOthCharges1")
            tableMapping.ColumnMappings.Add("GSTOthCharges2", "GSTOthCharges2")
            tableMapping.ColumnMappings.Add("GSTLicensesFees", "GSTLicensesFees")
            tableMapping.ColumnMappings.Add("GSTPerfFee", "GSTPerfFee")
            tableMapping.ColumnMappings.Add("CustodianFeeAmt", "CustodianFeeAmt")
            tableMapping.ColumnMappings.Add("PerfFeeRate", "PerfFeeRate")
            tableMapping.ColumnMappings.Add("OvrPerfFee", "OvrPerfFee")
            tableMapping.ColumnMappings.Add("GSTFlagPerfFee", "GSTFlagPerfFee")
            tableMapping.ColumnMappings.Add("BaseCurNAV", "BaseCurNAV")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.pBoAAAUPricingTrnSelectMultiClassUP"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseFlag", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pdate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ForeignFlag", Global.System.Data.SqlDbType.NVarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GreaterFlag", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseFundMCType", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MCFundMCType", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal FundCode As String, ByVal CloseFlag As String, ByVal Pdate As Global.System.Nullable(Of Date), ByVal FundCycle As Global.System.Nullable(Of Integer), ByVal ForeignFlag As String, ByVal GreaterFlag As Global.System.Nullable(Of Integer), ByVal BaseFundMCType As Global.System.Nullable(Of Short), ByVal MCFundMCType As Global.System.Nullable(Of Short)) As DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (FundCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            If (CloseFlag Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CloseFlag,String)
            End If
            If (Pdate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Pdate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (FundCycle.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(FundCycle.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ForeignFlag Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(ForeignFlag,String)
            End If
            If (GreaterFlag.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(GreaterFlag.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (BaseFundMCType.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(BaseFundMCType.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MCFundMCType.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(MCFundMCType.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable = New DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
