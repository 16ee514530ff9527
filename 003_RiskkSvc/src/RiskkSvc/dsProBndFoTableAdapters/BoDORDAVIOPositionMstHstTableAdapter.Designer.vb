Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsProBndFoTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class BoDORDAVIOPositionMstHstTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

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
            tableMapping.DataSetTable = "BoDORDAVIOPositionMstHst"
            tableMapping.ColumnMappings.Add("qMasterFlag", "qMasterFlag")
            tableMapping.ColumnMappings.Add("HistoryDate", "HistoryDate")
            tableMapping.ColumnMappings.Add("qMasterID", "qMasterID")
            tableMapping.ColumnMappings.Add("qProductType", "qProductType")
            tableMapping.ColumnMappings.Add("PurchaseDate", "PurchaseDate")
            tableMapping.ColumnMappings.Add("MarketValueDate", "MarketValueDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("ParcelID", "ParcelID")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("CostSC", "CostSC")
            tableMapping.ColumnMappings.Add("CostFC", "CostFC")
            tableMapping.ColumnMappings.Add("DevCostFC", "DevCostFC")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("BookValue", "BookValue")
            tableMapping.ColumnMappings.Add("BookValue1Int", "BookValue1Int")
            tableMapping.ColumnMappings.Add("MarketValueSC", "MarketValueSC")
            tableMapping.ColumnMappings.Add("MarketValueFC", "MarketValueFC")
            tableMapping.ColumnMappings.Add("RefMarketValueFC", "RefMarketValueFC")
            tableMapping.ColumnMappings.Add("LastMarketValue", "LastMarketValue")
            tableMapping.ColumnMappings.Add("ExchgRate", "ExchgRate")
            tableMapping.ColumnMappings.Add("UnrealisedGainsStock", "UnrealisedGainsStock")
            tableMapping.ColumnMappings.Add("DRGainsStock", "DRGainsStock")
            tableMapping.ColumnMappings.Add("CRGainsStock", "CRGainsStock")
            tableMapping.ColumnMappings.Add("UnrealisedGainsExchg", "UnrealisedGainsExchg")
            tableMapping.ColumnMappings.Add("DRGainsExchg", "DRGainsExchg")
            tableMapping.ColumnMappings.Add("CRGainsExchg", "CRGainsExchg")
            tableMapping.ColumnMappings.Add("TIncome", "TIncome")
            tableMapping.ColumnMappings.Add("TRealisedGain", "TRealisedGain")
            tableMapping.ColumnMappings.Add("TRealisedGainFX", "TRealisedGainFX")
            tableMapping.ColumnMappings.Add("TUnrealisedGainsStock", "TUnrealisedGainsStock")
            tableMapping.ColumnMappings.Add("TUnrealisedGainsExchg", "TUnrealisedGainsExchg")
            tableMapping.ColumnMappings.Add("ValGains", "ValGains")
            tableMapping.ColumnMappings.Add("CheckValReturn", "CheckValReturn")
            tableMapping.ColumnMappings.Add("Ratio", "Ratio")
            tableMapping.ColumnMappings.Add("PriceCurr", "PriceCurr")
            tableMapping.ColumnMappings.Add("PurchaseYTM", "PurchaseYTM")
            tableMapping.ColumnMappings.Add("ValueYTM", "ValueYTM")
            tableMapping.ColumnMappings.Add("AccruedInterest", "AccruedInterest")
            tableMapping.ColumnMappings.Add("DRAccruedInt", "DRAccruedInt")
            tableMapping.ColumnMappings.Add("CRAccruedInt", "CRAccruedInt")
            tableMapping.ColumnMappings.Add("AmortAccreation", "AmortAccreation")
            tableMapping.ColumnMappings.Add("DRAmortAccre", "DRAmortAccre")
            tableMapping.ColumnMappings.Add("CRAmortAccre", "CRAmortAccre")
            tableMapping.ColumnMappings.Add("Diminution", "Diminution")
            tableMapping.ColumnMappings.Add("DRDiminution", "DRDiminution")
            tableMapping.ColumnMappings.Add("CRDiminution", "CRDiminution")
            tableMapping.ColumnMappings.Add("qBankAccNo", "qBankAccNo")
            tableMapping.ColumnMappings.Add("qIntSector", "qIntSector")
            tableMapping.ColumnMappings.Add("qRank", "qRank")
            tableMapping.ColumnMappings.Add("Board", "Board")
            tableMapping.ColumnMappings.Add("CloseCycle", "CloseCycle")
            tableMapping.ColumnMappings.Add("LCD", "LCD")
            tableMapping.ColumnMappings.Add("NCD", "NCD")
            tableMapping.ColumnMappings.Add("BndCalc_c", "BndCalc_c")
            tableMapping.ColumnMappings.Add("ExFaceValue", "ExFaceValue")
            tableMapping.ColumnMappings.Add("ExPreAcq", "ExPreAcq")
            tableMapping.ColumnMappings.Add("ExPreAcqSC", "ExPreAcqSC")
            tableMapping.ColumnMappings.Add("PreAcqSC", "PreAcqSC")
            tableMapping.ColumnMappings.Add("TestValue", "TestValue")
            tableMapping.ColumnMappings.Add("vaHedgeTagKey", "vaHedgeTagKey")
            tableMapping.ColumnMappings.Add("iMultiEvtFlag", "iMultiEvtFlag")
            tableMapping.ColumnMappings.Add("fPriceMultiple", "fPriceMultiple")
            tableMapping.ColumnMappings.Add("fRefPrice", "fRefPrice")
            tableMapping.ColumnMappings.Add("iDelta", "iDelta")
            tableMapping.ColumnMappings.Add("ValFlag", "ValFlag")
            tableMapping.ColumnMappings.Add("Duration", "Duration")
            tableMapping.ColumnMappings.Add("MaturityProfit", "MaturityProfit")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM BoDORDAVIOPositionMstHst"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT TOP 1 * FROM BoDORDAVIOPositionMstHst WHERE qStockCode = @Stock"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetTOP1DataBYSTOCK(ByVal Stock As String) As dsProBndFo.BoDORDAVIOPositionMstHstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Stock Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Stock,String)
            End If
            Dim dataTable As dsProBndFo.BoDORDAVIOPositionMstHstDataTable = New dsProBndFo.BoDORDAVIOPositionMstHstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
