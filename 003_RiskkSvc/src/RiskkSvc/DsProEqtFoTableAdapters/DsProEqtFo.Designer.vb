Namespace RiskkSvc.DsProEqtFoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FoBndPositionTrn_InstructionTableAdapter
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
            tableMapping.DataSetTable = "FoBndPositionTrn_Instruction"
            tableMapping.ColumnMappings.Add("qBndTrnID", "qBndTrnID")
            tableMapping.ColumnMappings.Add("qBndOrderID", "qBndOrderID")
            tableMapping.ColumnMappings.Add("OrderUnitFaceValue", "OrderUnitFaceValue")
            tableMapping.ColumnMappings.Add("OrderPriceType", "OrderPriceType")
            tableMapping.ColumnMappings.Add("OrderPriceMin", "OrderPriceMin")
            tableMapping.ColumnMappings.Add("OrderPriceMax", "OrderPriceMax")
            tableMapping.ColumnMappings.Add("OrderWSPrice", "OrderWSPrice")
            tableMapping.ColumnMappings.Add("SettleGroup", "SettleGroup")
            tableMapping.ColumnMappings.Add("qTrnCode", "qTrnCode")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("TradeDate", "TradeDate")
            tableMapping.ColumnMappings.Add("ValueDate", "ValueDate")
            tableMapping.ColumnMappings.Add("PayDate", "PayDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("FaceValue", "FaceValue")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("WSPrice", "WSPrice")
            tableMapping.ColumnMappings.Add("Yield", "Yield")
            tableMapping.ColumnMappings.Add("BookValue", "BookValue")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("BndBuyTrnID", "BndBuyTrnID")
            tableMapping.ColumnMappings.Add("Frequency", "Frequency")
            tableMapping.ColumnMappings.Add("Coupon", "Coupon")
            tableMapping.ColumnMappings.Add("Cost", "Cost")
            tableMapping.ColumnMappings.Add("Proceed", "Proceed")
            tableMapping.ColumnMappings.Add("WSProfit", "WSProfit")
            tableMapping.ColumnMappings.Add("WSSettledValue", "WSSettledValue")
            tableMapping.ColumnMappings.Add("SettCurrency", "SettCurrency")
            tableMapping.ColumnMappings.Add("LCD", "LCD")
            tableMapping.ColumnMappings.Add("NCD", "NCD")
            tableMapping.ColumnMappings.Add("AccInt", "AccInt")
            tableMapping.ColumnMappings.Add("Uploaded", "Uploaded")
            tableMapping.ColumnMappings.Add("ErrDesc", "ErrDesc")
            tableMapping.ColumnMappings.Add("ParID", "ParID")
            tableMapping.ColumnMappings.Add("qTranMethod", "qTranMethod")
            tableMapping.ColumnMappings.Add("LIFOID", "LIFOID")
            tableMapping.ColumnMappings.Add("ExchgRateSF", "ExchgRateSF")
            tableMapping.ColumnMappings.Add("CustodianCode", "CustodianCode")
            tableMapping.ColumnMappings.Add("CustodianFee", "CustodianFee")
            tableMapping.ColumnMappings.Add("CrossTrade", "CrossTrade")
            tableMapping.ColumnMappings.Add("GainLoss", "GainLoss")
            tableMapping.ColumnMappings.Add("OtherFees", "OtherFees")
            tableMapping.ColumnMappings.Add("qOrderBreachID", "qOrderBreachID")
            tableMapping.ColumnMappings.Add("qInstructionID", "qInstructionID")
            tableMapping.ColumnMappings.Add("DealerKeyInDate", "DealerKeyInDate")
            tableMapping.ColumnMappings.Add("DealerKeyInBy", "DealerKeyInBy")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("qRepresentativeID", "qRepresentativeID")
            tableMapping.ColumnMappings.Add("qProductType", "qProductType")
            tableMapping.ColumnMappings.Add("Unit", "Unit")
            tableMapping.ColumnMappings.Add("Remark", "Remark")
            tableMapping.ColumnMappings.Add("Email_Status", "Email_Status")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("PlacedVia", "PlacedVia")
            tableMapping.ColumnMappings.Add("Created_TimeStamp", "Created_TimeStamp")
            tableMapping.ColumnMappings.Add("Created_User", "Created_User")
            tableMapping.ColumnMappings.Add("Cancelled_TimeStamp", "Cancelled_TimeStamp")
            tableMapping.ColumnMappings.Add("Cancelled_User", "Cancelled_User")
            tableMapping.ColumnMappings.Add("Executed_TimeStamp", "Executed_TimeStamp")
            tableMapping.ColumnMappings.Add("Executed_User", "Executed_User")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        FoBndPositionTrn.qBndTrnID, FoBndPositionTrn.qBndOrderID, FoBndPositi"& _ 
                "onTrn.OrderUnitFaceValue, FoBndPositionTrn.OrderPriceType, FoBndPositionTrn.Orde"& _ 
                "rPriceMin, FoBndPositionTrn.OrderPriceMax, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FoBndPositio"& _ 
                "nTrn.OrderWSPrice, FoBndPositionTrn.SettleGroup, FoBndPositionTrn.qTrnCode, FoBnd"& _ 
                "PositionTrn.qFundCode, FoBndPositionTrn.qStockCode, FoBndPositionTrn.TradeDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  FoBndPositionTrn.ValueDate, FoBndPositionTrn.PayDate, FoBndPositionTrn.M"& _ 
                "aturityDate, FoBndPositionTrn.FaceValue, FoBndPositionTrn.Price, FoBndPositionTrn"& _ 
                ".WSPrice, FoBndPositionTrn.Yield, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FoBndPositionTrn.BookValue,"& _ 
                " FoBndPositionTrn.qCPCode, FoBndPositionTrn.BndBuyTrnID, FoBndPositionTrn.Frequen"& _ 
                "cy, FoBndPositionTrn.Coupon, FoBndPositionTrn.Cost, FoBndPositionTrn.Proceed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  FoBndPositionTrn.WSProfit, FoBndPositionTrn.WSSettledValue, FoBndPositio"& _ 
                "nTrn.SettCurrency, FoBndPositionTrn.LCD, FoBndPositionTrn.NCD, FoBndPositionTrn.A"& _ 
                "ccInt, FoBndPositionTrn.Uploaded, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FoBndPositionTrn.ErrDesc"& _ 
                ", FoBndPositionTrn.ParID, FoBndPositionTrn.qTranMethod, FoBndPositionTrn.LIFOID,"& _ 
                " FoBndPositionTrn.ExchgRateSF, FoBndPositionTrn.CustodianCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  FoBndPositionTrn.CustodianFee, FoBndPositionTrn.CrossTrade, FoBndPositionTrn.Gai"& _ 
                "nLoss, FoBndPositionTrn.OtherFees, FoBndPositionTrn.qOrderBreachID, FoBndPosition"& _ 
                "Trn.qInstructionID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FoBndPositionTrn.DealerKeyInDate, FoBn"& _ 
                "dPositionTrn.DealerKeyInBy, FoBndPositionTrn.KeyInDate, FoBndPositionTrn.KeyInBy"& _ 
                ", ISNULL(FoDORDAVIOInstructionTrn.qRepresentativeID, N'-') AS qRepresentativeID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "              ISNULL(FoDORDAVIOInstructionTrn.qProductType, N'-') AS qProductType, ISNULL(FoAA"& _ 
                "AInstructionTrn.Unit, 0) AS Unit, ISNULL(FoDORDAVIOInstructionTrn.Remark, N'-') AS Rem"& _ 
                "ark, ISNULL(FoDORDAVIOInstructionTrn.Email_Status, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         N'-') AS Email_Status,"& _ 
                " ISNULL(FoDORDAVIOInstructionTrn.Status, N'-') AS Status, ISNULL(FoDORDAVIOInstructionTrn.P"& _ 
                "lacedVia, N'-') AS PlacedVia, FoDORDAVIOInstructionTrn.Created_TimeStamp, FoDORDAVIOInstruc"& _ 
                "tionTrn.Created_User, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FoDORDAVIOInstructionTrn.Cancelled_TimeStamp, FoDORDAVIOIn"& _ 
                "structionTrn.Cancelled_User, FoDORDAVIOInstructionTrn.Executed_TimeStamp, FoDORDAVIOInstru"& _ 
                "ctionTrn.Executed_User"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FoBndPositionTrn LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FoA"& _ 
                "AAInstructionTrn ON FoBndPositionTrn.qInstructionID = FoDORDAVIOInstructionTrn.qInstr"& _ 
                "uctionID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsProEqtFo.FoBndPositionTrn_InstructionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProEqtFo.FoBndPositionTrn_InstructionDataTable = New DsProEqtFo.FoBndPositionTrn_InstructionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pBoDORDAVIOPositionMstHstSelectByFundViewTableAdapter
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
            tableMapping.DataSetTable = "pBoDORDAVIOPositionMstHstSelectByFundView"
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("StockName", "StockName")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("CostFC", "CostFC")
            tableMapping.ColumnMappings.Add("AvgCost", "AvgCost")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("UnGnL", "UnGnL")
            tableMapping.ColumnMappings.Add("TTrade", "TTrade")
            tableMapping.ColumnMappings.Add("AccruedInterest", "AccruedInterest")
            tableMapping.ColumnMappings.Add("CostSC", "CostSC")
            tableMapping.ColumnMappings.Add("AvgCostSC", "AvgCostSC")
            tableMapping.ColumnMappings.Add("FreezeUnit", "FreezeUnit")
            tableMapping.ColumnMappings.Add("MarketValueFC", "MarketValueFC")
            tableMapping.ColumnMappings.Add("qAssetClass", "qAssetClass")
            tableMapping.ColumnMappings.Add("qKLSESector", "qKLSESector")
            tableMapping.ColumnMappings.Add("qIntSector", "qIntSector")
            tableMapping.ColumnMappings.Add("Weight", "Weight")
            tableMapping.ColumnMappings.Add("SectorName", "SectorName")
            tableMapping.ColumnMappings.Add("StockCurrency", "StockCurrency")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        M.qStockCode, S.StockName, SUM(M.UnitFaceValue) AS UnitFaceValue,"& _ 
                " ISNULL(SUM(Q.FreezeUnit), 0) AS FreezeUnit, SUM(M.MarketValueFC) AS MarketValueF"& _ 
                "C, SUM(M.CostFC) AS CostFC, SUM(M.CostSC) AS CostSC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SUM("& _ 
                "M.CostFC) / SUM(M.UnitFaceValue) AS AvgCost, SUM(M.CostSC) / SUM(M.UnitFaceValue)"& _ 
                " AS AvgCostSC, S.qKLSESector, SecKLSE.SectorName, S.qIntSector, P.Price, SUM(M.Ma"& _ 
                "rketValueFC) - SUM(M.CostFC) AS UnGnL, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         0 AS TTrade, SUM(M.AccruedInterest) "& _ 
                "AS AccruedInterest, S.qAssetClass, ISNULL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        dbo.fn_"& _ 
                "GetLastAvailableIndexWeightByIndexStock(M.qStockCode, @BenchMark) AS Expr1), 0) A"& _ 
                "S Weight, S.StockCurrency"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionMstHst AS M LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "aaDORDAVIOSecuritySdf AS S ON M.qStockCode = S.qStockCode LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "aaDORDAVIOFundSdf AS F ON M.qFundCode = F.qFundCode LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         aaDORDAVIO"& _ 
                "PriceSdf AS P ON P.PriceDate = M.HistoryDate AND P.Source = F.EQTSource AND P.qS"& _ 
                "tockCode = M.qStockCode LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         aaEqtBonusFreezeUnitTrn AS Q ON Q"& _ 
                ".qMasterID = M.qMasterID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         aaDORDAVIOFundGrpAssignSdf AS FGA ON"& _ 
                " M.qFundCode = FGA.qFundCode LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         aaDORDAVIOSectorKLSESdf AS SecKL"& _ 
                "SE ON S.qKLSESector = SecKLSE.qKLSESector"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (M.HistoryDate = @HistoryDate)"& _ 
                " AND (M.UnitFaceValue <> 0) AND (M.qProductType LIKE @ProductType) AND (FGA.qFund"& _ 
                "GrpCode = @FundGrpCode)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY M.qStockCode, S.StockName, S.qKLSESector, S.qInt"& _ 
                "Sector, SecKLSE.SectorName, P.Price, S.qAssetClass, S.StockCurrency"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY S.StockName"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HistoryDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "HistoryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundGrpCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundGrpCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BenchMark", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByFundView(ByVal HistoryDate As Date, ByVal ProductType As String, ByVal FundGrpCode As String, ByVal BenchMark As String) As DsProEqtFo.pBoDORDAVIOPositionMstHstSelectByFundViewDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(HistoryDate,Date)
            If (ProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductType")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ProductType,String)
            End If
            If (FundGrpCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundGrpCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(FundGrpCode,String)
            End If
            If (BenchMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BenchMark")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(BenchMark,String)
            End If
            Dim dataTable As DsProEqtFo.pBoDORDAVIOPositionMstHstSelectByFundViewDataTable = New DsProEqtFo.pBoDORDAVIOPositionMstHstSelectByFundViewDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
