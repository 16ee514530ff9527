Namespace RiskkSvc.dsSDFTranTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tbl_aaDORDAVIOFundSDFAllTableAdapter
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
            tableMapping.DataSetTable = "tbl_aaDORDAVIOFundSDFAll"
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
            tableMapping.ColumnMappings.Add("SkipLimitCheck", "SkipLimitCheck")
            tableMapping.ColumnMappings.Add("FundCountryID", "FundCountryID")
            tableMapping.ColumnMappings.Add("MaxPriceRise", "MaxPriceRise")
            tableMapping.ColumnMappings.Add("MaxPriceFall", "MaxPriceFall")
            tableMapping.ColumnMappings.Add("EndInitOffPeriod", "EndInitOffPeriod")
            tableMapping.ColumnMappings.Add("InitOffPrice", "InitOffPrice")
            tableMapping.ColumnMappings.Add("qStrategyCode", "qStrategyCode")
            tableMapping.ColumnMappings.Add("SkipAmortAccre", "SkipAmortAccre")
            tableMapping.ColumnMappings.Add("IncPurificationFlag", "IncPurificationFlag")
            tableMapping.ColumnMappings.Add("FundCategory", "FundCategory")
            tableMapping.ColumnMappings.Add("IcssGroup", "IcssGroup")
            tableMapping.ColumnMappings.Add("Internal", "Internal")
            tableMapping.ColumnMappings.Add("LipperCode", "LipperCode")
            tableMapping.ColumnMappings.Add("Purpose", "Purpose")
            tableMapping.ColumnMappings.Add("ValuationFundGrp", "ValuationFundGrp")
            tableMapping.ColumnMappings.Add("FundServiceChg", "FundServiceChg")
            tableMapping.ColumnMappings.Add("ClientType", "ClientType")
            tableMapping.ColumnMappings.Add("ClientRegion", "ClientRegion")
            tableMapping.ColumnMappings.Add("UPMultiClassType", "UPMultiClassType")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            dbo.tbl_aaDORDAVIOFund"& _ 
                "SDFAll() AS FundWithRptAttribute"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [31DLimit], [7DLimit], ADI, ADINo, Address, BNDSource, BndInLimit, BndMoni"& _ 
                "torFlag, BondProcess, ClientRegion, ClientType, ContactPerson, CreditLimit, EQTSo"& _ 
                "urce, Email, EndInitOffPeriod, EqtMonitorFlag, ExpFlag, ExtBnkAcc, FG1, FG2, FXS"& _ 
                "ource, Fax, FinanceYrEnd, FinanceYrStart, ForeignFlag, ForeignLiquidityCurr, Fun"& _ 
                "dCategory, FundCountryID, FundCurrency, FundCycle, FundDesc, FundName, FundPaidU"& _ 
                "pCapital, FundPrefix, FundPrefixMap, FundServiceChg, FundSortIndex, HiddenAdd1, "& _ 
                "HiddenAdd2, HiddenAdd3, HiddenName1, HiddenName2, IC, IcssGroup, Inactive, IncPu"& _ 
                "rificationFlag, InitOffPrice, Internal, Islamic, KWSPCode, KeyInBy, KeyInDate, Li"& _ 
                "mitGrp, LipperCode, ManagementFee, MaxPriceFall, MaxPriceRise, MaxTenor, MgsFlag"& _ 
                ", MonitorFlag, NomFinanceYrEnd, PayMgtFeeFlag, PayOthFeeFlag, PaymentEntityFor, "& _ 
                "PaymentEntityLoc, PlaceFlag, PostCode, PrintPageFlag, Purpose, RollEOYFlag, SMFI"& _ 
                "slamic, SkipAmortAccre, SkipLimitCheck, SpecialValuation, StampDutyFlag, Tel, Tr"& _ 
                "usteeFee, UPCapSettLeg, UPMultiClassType, UTFlag, ValuationFundGrp, ValuationMet"& _ 
                "hod, Website, qCDSAcc, qCPCode, qCity, qCompanyID, qCountry, qCshCPGroup, qFundC"& _ 
                "ode, qFundType, qIndexBenchmark, qIndexBenchmarkPlus, qManagerCode, qModalCode, "& _ 
                "qState, qStrategyCode FROM dbo.tbl_aaDORDAVIOFundSDFAll() AS FundWithRptAttribute WHERE"& _ 
                " (qFundCode = @FundCode)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable = New dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByFundCode(ByVal FundCode As String) As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundCode,String)
            End If
            Dim dataTable As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable = New dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
        
End Namespace
