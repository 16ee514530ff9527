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
    Public Class spRptPriceStandeeTableAdapter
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
            tableMapping.DataSetTable = "spRptPriceStandee"
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("FundPrefix", "FundPrefix")
            tableMapping.ColumnMappings.Add("FundPrefixMap", "FundPrefixMap")
            tableMapping.ColumnMappings.Add("FundName", "FundName")
            tableMapping.ColumnMappings.Add("FundDesc", "FundDesc")
            tableMapping.ColumnMappings.Add("BNDSource", "BNDSource")
            tableMapping.ColumnMappings.Add("EQTSource", "EQTSource")
            tableMapping.ColumnMappings.Add("FXSource", "FXSource")
            tableMapping.ColumnMappings.Add("FundCurrency", "FundCurrency")
            tableMapping.ColumnMappings.Add("PaymentEntityLoc", "PaymentEntityLoc")
            tableMapping.ColumnMappings.Add("PaymentEntityFor", "PaymentEntityFor")
            tableMapping.ColumnMappings.Add("ForeignLiquidityCurr", "ForeignLiquidityCurr")
            tableMapping.ColumnMappings.Add("qManagerCode", "qManagerCode")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("ADI", "ADI")
            tableMapping.ColumnMappings.Add("ADINo", "ADINo")
            tableMapping.ColumnMappings.Add("EqtMonitorFlag", "EqtMonitorFlag")
            tableMapping.ColumnMappings.Add("BndMonitorFlag", "BndMonitorFlag")
            tableMapping.ColumnMappings.Add("FundPaidUpCapital", "FundPaidUpCapital")
            tableMapping.ColumnMappings.Add("MgsFlag", "MgsFlag")
            tableMapping.ColumnMappings.Add("qCDSAcc", "qCDSAcc")
            tableMapping.ColumnMappings.Add("FinanceYrStart", "FinanceYrStart")
            tableMapping.ColumnMappings.Add("FinanceYrEnd", "FinanceYrEnd")
            tableMapping.ColumnMappings.Add("NomFinanceYrEnd", "NomFinanceYrEnd")
            tableMapping.ColumnMappings.Add("PlaceFlag", "PlaceFlag")
            tableMapping.ColumnMappings.Add("qCshCPGroup", "qCshCPGroup")
            tableMapping.ColumnMappings.Add("MaxTenor", "MaxTenor")
            tableMapping.ColumnMappings.Add("SMFIslamic", "SMFIslamic")
            tableMapping.ColumnMappings.Add("LimitGrp", "LimitGrp")
            tableMapping.ColumnMappings.Add("PrintPageFlag", "PrintPageFlag")
            tableMapping.ColumnMappings.Add("7DLimit", "7DLimit")
            tableMapping.ColumnMappings.Add("31DLimit", "31DLimit")
            tableMapping.ColumnMappings.Add("CreditLimit", "CreditLimit")
            tableMapping.ColumnMappings.Add("qFundType", "qFundType")
            tableMapping.ColumnMappings.Add("BndInLimit", "BndInLimit")
            tableMapping.ColumnMappings.Add("Inactive", "Inactive")
            tableMapping.ColumnMappings.Add("qCompanyID", "qCompanyID")
            tableMapping.ColumnMappings.Add("FundSortIndex", "FundSortIndex")
            tableMapping.ColumnMappings.Add("SpecialValuation", "SpecialValuation")
            tableMapping.ColumnMappings.Add("ManagementFee", "ManagementFee")
            tableMapping.ColumnMappings.Add("TrusteeFee", "TrusteeFee")
            tableMapping.ColumnMappings.Add("ForeignFlag", "ForeignFlag")
            tableMapping.ColumnMappings.Add("UTFlag", "UTFlag")
            tableMapping.ColumnMappings.Add("FG1", "FG1")
            tableMapping.ColumnMappings.Add("FG2", "FG2")
            tableMapping.ColumnMappings.Add("ContactPerson", "ContactPerson")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("qCity", "qCity")
            tableMapping.ColumnMappings.Add("PostCode", "PostCode")
            tableMapping.ColumnMappings.Add("qState", "qState")
            tableMapping.ColumnMappings.Add("qCountry", "qCountry")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("Website", "Website")
            tableMapping.ColumnMappings.Add("Tel", "Tel")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("IC", "IC")
            tableMapping.ColumnMappings.Add("KWSPCode", "KWSPCode")
            tableMapping.ColumnMappings.Add("qIndexBenchmark", "qIndexBenchmark")
            tableMapping.ColumnMappings.Add("qIndexBenchmarkPlus", "qIndexBenchmarkPlus")
            tableMapping.ColumnMappings.Add("StampDutyFlag", "StampDutyFlag")
            tableMapping.ColumnMappings.Add("Islamic", "Islamic")
            tableMapping.ColumnMappings.Add("ValuationMethod", "ValuationMethod")
            tableMapping.ColumnMappings.Add("FundCycle", "FundCycle")
            tableMapping.ColumnMappings.Add("qModalCode", "qModalCode")
            tableMapping.ColumnMappings.Add("BondProcess", "BondProcess")
            tableMapping.ColumnMappings.Add("ExtBnkAcc", "ExtBnkAcc")
            tableMapping.ColumnMappings.Add("PayMgtFeeFlag", "PayMgtFeeFlag")
            tableMapping.ColumnMappings.Add("PayOthFeeFlag", "PayOthFeeFlag")
            tableMapping.ColumnMappings.Add("HiddenName1", "HiddenName1")
            tableMapping.ColumnMappings.Add("HiddenName2", "HiddenName2")
            tableMapping.ColumnMappings.Add("HiddenAdd1", "HiddenAdd1")
            tableMapping.ColumnMappings.Add("HiddenAdd2", "HiddenAdd2")
            tableMapping.ColumnMappings.Add("HiddenAdd3", "HiddenAdd3")
            tableMapping.ColumnMappings.Add("UPCapSettLeg", "UPCapSettLeg")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("ExpFlag", "ExpFlag")
            tableMapping.ColumnMappings.Add("MonitorFlag", "MonitorFlag")
            tableMapping.ColumnMappings.Add("RollEOYFlag", "RollEOYFlag")
            tableMapping.ColumnMappings.Add("UPMultiClassType", "UPMultiClassType")
            tableMapping.ColumnMappings.Add("qFundCode1", "qFundCode1")
            tableMapping.ColumnMappings.Add("FundCategory", "FundCategory")
            tableMapping.ColumnMappings.Add("IcssGroup", "IcssGroup")
            tableMapping.ColumnMappings.Add("Internal", "Internal")
            tableMapping.ColumnMappings.Add("LipperCode", "LipperCode")
            tableMapping.ColumnMappings.Add("Purpose", "Purpose")
            tableMapping.ColumnMappings.Add("ValuationFundGrp", "ValuationFundGrp")
            tableMapping.ColumnMappings.Add("ClientType", "ClientType")
            tableMapping.ColumnMappings.Add("ClientRegion", "ClientRegion")
            tableMapping.ColumnMappings.Add("FundServiceChg", "FundServiceChg")
            tableMapping.ColumnMappings.Add("SkipAmortAccre", "SkipAmortAccre")
            tableMapping.ColumnMappings.Add("qValDate", "qValDate")
            tableMapping.ColumnMappings.Add("qFundCode2", "qFundCode2")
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
            tableMapping.ColumnMappings.Add("NAV", "NAV")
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
            tableMapping.ColumnMappings.Add("MngFee", "MngFee")
            tableMapping.ColumnMappings.Add("MngRebate", "MngRebate")
            tableMapping.ColumnMappings.Add("TrusteeFee1", "TrusteeFee1")
            tableMapping.ColumnMappings.Add("AuditorFee", "AuditorFee")
            tableMapping.ColumnMappings.Add("CustodianFee", "CustodianFee")
            tableMapping.ColumnMappings.Add("BrokerageFee", "BrokerageFee")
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
            tableMapping.ColumnMappings.Add("OtherFeeAmt", "OtherFeeAmt")
            tableMapping.ColumnMappings.Add("MinTrusteeFeeAmt", "MinTrusteeFeeAmt")
            tableMapping.ColumnMappings.Add("BenchmarkIndex", "BenchmarkIndex")
            tableMapping.ColumnMappings.Add("BuySellDiff", "BuySellDiff")
            tableMapping.ColumnMappings.Add("FeeCalcMethod", "FeeCalcMethod")
            tableMapping.ColumnMappings.Add("TaxCalcMethod", "TaxCalcMethod")
            tableMapping.ColumnMappings.Add("RebateMethod", "RebateMethod")
            tableMapping.ColumnMappings.Add("UnitCreationMethod", "UnitCreationMethod")
            tableMapping.ColumnMappings.Add("UnitCreationSettLag", "UnitCreationSettLag")
            tableMapping.ColumnMappings.Add("CloseFlag", "CloseFlag")
            tableMapping.ColumnMappings.Add("PubPriceRnding", "PubPriceRnding")
            tableMapping.ColumnMappings.Add("OvrMngFee", "OvrMngFee")
            tableMapping.ColumnMappings.Add("OvrMngRebate", "OvrMngRebate")
            tableMapping.ColumnMappings.Add("OvrTrusteeFee", "OvrTrusteeFee")
            tableMapping.ColumnMappings.Add("OvrCustodianFee", "OvrCustodianFee")
            tableMapping.ColumnMappings.Add("OvrTaxIncToday", "OvrTaxIncToday")
            tableMapping.ColumnMappings.Add("OvrTaxDefToday", "OvrTaxDefToday")
            tableMapping.ColumnMappings.Add("DistriStatus", "DistriStatus")
            tableMapping.ColumnMappings.Add("Cycle2Date", "Cycle2Date")
            tableMapping.ColumnMappings.Add("FundServiceChg1", "FundServiceChg1")
            tableMapping.ColumnMappings.Add("MngFeeRateC", "MngFeeRateC")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.spRptPriceStandee"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaCOID", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundGrpCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AM_PM", Global.System.Data.SqlDbType.NVarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProGenUp.spRptPriceStandeeDataTable, ByVal dtDate As Global.System.Nullable(Of Date), ByVal vaCOID As String, ByVal qFundGrpCode As String, ByVal AM_PM As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (dtDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dtDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (vaCOID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(vaCOID,String)
            End If
            If (qFundGrpCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(qFundGrpCode,String)
            End If
            If (AM_PM Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(AM_PM,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal dtDate As Global.System.Nullable(Of Date), ByVal vaCOID As String, ByVal qFundGrpCode As String, ByVal AM_PM As String) As DsProGenUp.spRptPriceStandeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (dtDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dtDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (vaCOID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(vaCOID,String)
            End If
            If (qFundGrpCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(qFundGrpCode,String)
            End If
            If (AM_PM Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(AM_PM,String)
            End If
            Dim dataTable As DsProGenUp.spRptPriceStandeeDataTable = New DsProGenUp.spRptPriceStandeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
