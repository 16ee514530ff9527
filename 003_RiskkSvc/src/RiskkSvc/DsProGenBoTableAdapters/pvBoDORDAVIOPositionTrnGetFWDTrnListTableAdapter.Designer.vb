Namespace RiskkSvc.DsProGenBoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pvBoDORDAVIOPositionTrnGetFWDTrnListTableAdapter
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
            tableMapping.DataSetTable = "pvBoDORDAVIOPositionTrnGetFWDTrnList"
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
            tableMapping.ColumnMappings.Add("SellYTM", "SellYTM")
            tableMapping.ColumnMappings.Add("AmortYTM", "AmortYTM")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("CummFV", "CummFV")
            tableMapping.ColumnMappings.Add("BaseMasterUnits", "BaseMasterUnits")
            tableMapping.ColumnMappings.Add("ExFaceValue", "ExFaceValue")
            tableMapping.ColumnMappings.Add("CostSC", "CostSC")
            tableMapping.ColumnMappings.Add("CostFC", "CostFC")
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
            tableMapping.ColumnMappings.Add("SellParcelID", "SellParcelID")
            tableMapping.ColumnMappings.Add("CshRollOverFlag", "CshRollOverFlag")
            tableMapping.ColumnMappings.Add("ShortSellStatus", "ShortSellStatus")
            tableMapping.ColumnMappings.Add("qInvType", "qInvType")
            tableMapping.ColumnMappings.Add("BCC", "BCC")
            tableMapping.ColumnMappings.Add("CshTrnAccruedValuation", "CshTrnAccruedValuation")
            tableMapping.ColumnMappings.Add("ParcelAveFlag", "ParcelAveFlag")
            tableMapping.ColumnMappings.Add("ZeroRatePriceOK", "ZeroRatePriceOK")
            tableMapping.ColumnMappings.Add("ValMethod", "ValMethod")
            tableMapping.ColumnMappings.Add("DealerKeyInDate", "DealerKeyInDate")
            tableMapping.ColumnMappings.Add("DealerKeyInBy", "DealerKeyInBy")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("ValCode", "ValCode")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  A.*, ISNULL(C.ValCode,'') AS ValCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM BoDORDAVIOPositionTrn AS A INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         dbo.fn_GetFundListByCompany(@CompanyID) AS B ON A.qFundCo"& _ 
                "de = B.qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"LEFT OUTER JOIN BoDORDAVIOMasterExt C ON A.qMasterID = C"& _ 
                ".qMasterID AND A.qEventTrxID = C.qEventTrxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (A.qT"& _ 
                "rnCode IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        Item"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                            FROM            dbo.fn_GetListArray(@TrnCode"& _ 
                ") AS fn_GetListArray_1)) AND (A.qFundCode LIKE @FundCode) AND (A.qStockCode L"& _ 
                "IKE @StockCode) AND (A.TradeDate >= @dtStartDate) AND (A.TradeDate <= @dtEndDat"& _ 
                "e) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(A."&Global.Microsoft.VisualBasic.ChrW(9)&"qProductType = 'FWD') AND (A.ReversalFlag = "& _ 
                "0) AND (B.ShadowFlag = 0)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData(ByVal CompanyID As String, ByVal FundCode As String, ByVal StockCode As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal TrnCode As String) As DsProGenBo.pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (CompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyID,String)
            End If
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            If (StockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(StockCode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(dtStartDate,Date)
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(dtEndDate,Date)
            If (TrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrnCode")
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(TrnCode,String)
            End If
            Dim dataTable As DsProGenBo.pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable = New DsProGenBo.pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
