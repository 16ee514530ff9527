Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProDevBoTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class pDEVBoDORDAVIOPositionTrnSelectTableAdapter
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
            tableMapping.DataSetTable = "pDEVBoDORDAVIOPositionTrnSelect"
            tableMapping.ColumnMappings.Add("CostFC", "CostFC")
            tableMapping.ColumnMappings.Add("CostSC", "CostSC")
            tableMapping.ColumnMappings.Add("qEventTrxID", "qEventTrxID")
            tableMapping.ColumnMappings.Add("qTrnCode", "qTrnCode")
            tableMapping.ColumnMappings.Add("qProductType", "qProductType")
            tableMapping.ColumnMappings.Add("Remarks", "Remarks")
            tableMapping.ColumnMappings.Add("SettleID", "SettleID")
            tableMapping.ColumnMappings.Add("SettleGroup", "SettleGroup")
            tableMapping.ColumnMappings.Add("qVoucherID", "qVoucherID")
            tableMapping.ColumnMappings.Add("MasterBuyID", "MasterBuyID")
            tableMapping.ColumnMappings.Add("qTranMethod", "qTranMethod")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qCDSAcc", "qCDSAcc")
            tableMapping.ColumnMappings.Add("TradeDate", "TradeDate")
            tableMapping.ColumnMappings.Add("ValueDate", "ValueDate")
            tableMapping.ColumnMappings.Add("PayDate", "PayDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("AccDate", "AccDate")
            tableMapping.ColumnMappings.Add("RevDate", "RevDate")
            tableMapping.ColumnMappings.Add("qAssetAccType", "qAssetAccType")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("TranPrice", "TranPrice")
            tableMapping.ColumnMappings.Add("fTranRefPrice", "fTranRefPrice")
            tableMapping.ColumnMappings.Add("WSPrice", "WSPrice")
            tableMapping.ColumnMappings.Add("WSYTM", "WSYTM")
            tableMapping.ColumnMappings.Add("WSProfit", "WSProfit")
            tableMapping.ColumnMappings.Add("WSSettledValue", "WSSettledValue")
            tableMapping.ColumnMappings.Add("SettCurrency", "SettCurrency")
            tableMapping.ColumnMappings.Add("qBankAccNo", "qBankAccNo")
            tableMapping.ColumnMappings.Add("PaymentEntity", "PaymentEntity")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("ContractNote", "ContractNote")
            tableMapping.ColumnMappings.Add("ExchgRateSF", "ExchgRateSF")
            tableMapping.ColumnMappings.Add("TranYTM", "TranYTM")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("CummFV", "CummFV")
            tableMapping.ColumnMappings.Add("CummCost", "CummCost")
            tableMapping.ColumnMappings.Add("SCGrossProceed", "SCGrossProceed")
            tableMapping.ColumnMappings.Add("TranSCControl", "TranSCControl")
            tableMapping.ColumnMappings.Add("AccSCControl", "AccSCControl")
            tableMapping.ColumnMappings.Add("SCNetProceed", "SCNetProceed")
            tableMapping.ColumnMappings.Add("AccSCNetProceed", "AccSCNetProceed")
            tableMapping.ColumnMappings.Add("TranProceed", "TranProceed")
            tableMapping.ColumnMappings.Add("AccProceed", "AccProceed")
            tableMapping.ColumnMappings.Add("TranBuyCapital", "TranBuyCapital")
            tableMapping.ColumnMappings.Add("AccCapital", "AccCapital")
            tableMapping.ColumnMappings.Add("TranIncome", "TranIncome")
            tableMapping.ColumnMappings.Add("AccTI", "AccTI")
            tableMapping.ColumnMappings.Add("TranGains", "TranGains")
            tableMapping.ColumnMappings.Add("AccGain", "AccGain")
            tableMapping.ColumnMappings.Add("TranAmortAccre", "TranAmortAccre")
            tableMapping.ColumnMappings.Add("AccAmortAccre", "AccAmortAccre")
            tableMapping.ColumnMappings.Add("TranPreAcq", "TranPreAcq")
            tableMapping.ColumnMappings.Add("AccPreAcq", "AccPreAcq")
            tableMapping.ColumnMappings.Add("TranExpenses", "TranExpenses")
            tableMapping.ColumnMappings.Add("AccExpenses", "AccExpenses")
            tableMapping.ColumnMappings.Add("TranFXGnL", "TranFXGnL")
            tableMapping.ColumnMappings.Add("AccFXGnL", "AccFXGnL")
            tableMapping.ColumnMappings.Add("MarriedDeal", "MarriedDeal")
            tableMapping.ColumnMappings.Add("BrokerageFee", "BrokerageFee")
            tableMapping.ColumnMappings.Add("ClearingFee", "ClearingFee")
            tableMapping.ColumnMappings.Add("StampDuty", "StampDuty")
            tableMapping.ColumnMappings.Add("OtherFee", "OtherFee")
            tableMapping.ColumnMappings.Add("VAT", "VAT")
            tableMapping.ColumnMappings.Add("VATF", "VATF")
            tableMapping.ColumnMappings.Add("SalesTax", "SalesTax")
            tableMapping.ColumnMappings.Add("TransactionLevy", "TransactionLevy")
            tableMapping.ColumnMappings.Add("GSTRevCharge", "GSTRevCharge")
            tableMapping.ColumnMappings.Add("CustodianFeeCC", "CustodianFeeCC")
            tableMapping.ColumnMappings.Add("CustodianFeeFC", "CustodianFeeFC")
            tableMapping.ColumnMappings.Add("CustodianCode", "CustodianCode")
            tableMapping.ColumnMappings.Add("CustDebitGL", "CustDebitGL")
            tableMapping.ColumnMappings.Add("CustCreditGL", "CustCreditGL")
            tableMapping.ColumnMappings.Add("CustSettleID", "CustSettleID")
            tableMapping.ColumnMappings.Add("CustCurrency", "CustCurrency")
            tableMapping.ColumnMappings.Add("SettFlag", "SettFlag")
            tableMapping.ColumnMappings.Add("ReversalFlag", "ReversalFlag")
            tableMapping.ColumnMappings.Add("TrialBalanceRef", "TrialBalanceRef")
            tableMapping.ColumnMappings.Add("qMasterID", "qMasterID")
            tableMapping.ColumnMappings.Add("qEvtDeclareID", "qEvtDeclareID")
            tableMapping.ColumnMappings.Add("PurchaseDate", "PurchaseDate")
            tableMapping.ColumnMappings.Add("CapProcDate", "CapProcDate")
            tableMapping.ColumnMappings.Add("ProcessDate", "ProcessDate")
            tableMapping.ColumnMappings.Add("CrossTrade", "CrossTrade")
            tableMapping.ColumnMappings.Add("ContraTrade", "ContraTrade")
            tableMapping.ColumnMappings.Add("LCD", "LCD")
            tableMapping.ColumnMappings.Add("NCD", "NCD")
            tableMapping.ColumnMappings.Add("ParcelID", "ParcelID")
            tableMapping.ColumnMappings.Add("CshRollOverFlag", "CshRollOverFlag")
            tableMapping.ColumnMappings.Add("ShortSellStatus", "ShortSellStatus")
            tableMapping.ColumnMappings.Add("qInvType", "qInvType")
            tableMapping.ColumnMappings.Add("BCC", "BCC")
            tableMapping.ColumnMappings.Add("DealerKeyInDate", "DealerKeyInDate")
            tableMapping.ColumnMappings.Add("DealerKeyInBy", "DealerKeyInBy")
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
            Me._commandCollection(0).CommandText = "dbo.pDEVBoDORDAVIOPositionTrnSelect"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.pDEVBoDORDAVIOPositionTrnSelect"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDEVTransaction(ByVal CompanyID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qMasterID As String, ByVal [Date] As Date, ByVal Date2 As Date) As DsProDevBo.pDEVBoDORDAVIOPositionTrnSelectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CompanyID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CompanyID,String)
            End If
            If (qFundCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(qFundCode,String)
            End If
            If (qStockCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(qStockCode,String)
            End If
            If (qMasterID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(qMasterID,String)
            End If
            Me.Adapter.SelectCommand.Parameters(5).Value = CType([Date],Date)
            Me.Adapter.SelectCommand.Parameters(6).Value = CType(Date2,Date)
            Dim dataTable As DsProDevBo.pDEVBoDORDAVIOPositionTrnSelectDataTable = New DsProDevBo.pDEVBoDORDAVIOPositionTrnSelectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
