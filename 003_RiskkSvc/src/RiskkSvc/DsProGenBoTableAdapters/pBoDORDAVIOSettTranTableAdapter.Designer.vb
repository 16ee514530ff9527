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
    Public Class pBoDORDAVIOSettTranTableAdapter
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
            tableMapping.DataSetTable = "pBoDORDAVIOSettTran"
            tableMapping.ColumnMappings.Add("qSettleID", "qSettleID")
            tableMapping.ColumnMappings.Add("qSubSettleID", "qSubSettleID")
            tableMapping.ColumnMappings.Add("SettleDate", "SettleDate")
            tableMapping.ColumnMappings.Add("AccDate", "AccDate")
            tableMapping.ColumnMappings.Add("RevDate", "RevDate")
            tableMapping.ColumnMappings.Add("qEventTrxID", "qEventTrxID")
            tableMapping.ColumnMappings.Add("Remarks", "Remarks")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qCurrencyCode", "qCurrencyCode")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("qPaymentModeID", "qPaymentModeID")
            tableMapping.ColumnMappings.Add("SettleBankAcc", "SettleBankAcc")
            tableMapping.ColumnMappings.Add("BankedAmt", "BankedAmt")
            tableMapping.ColumnMappings.Add("BankGL", "BankGL")
            tableMapping.ColumnMappings.Add("SettleAmt", "SettleAmt")
            tableMapping.ColumnMappings.Add("SettleGL", "SettleGL")
            tableMapping.ColumnMappings.Add("FXGainsAmt", "FXGainsAmt")
            tableMapping.ColumnMappings.Add("FXGainsGL", "FXGainsGL")
            tableMapping.ColumnMappings.Add("FCSettAmt", "FCSettAmt")
            tableMapping.ColumnMappings.Add("FCSettGL", "FCSettGL")
            tableMapping.ColumnMappings.Add("FCSettCostAmt", "FCSettCostAmt")
            tableMapping.ColumnMappings.Add("FCSettCostGL", "FCSettCostGL")
            tableMapping.ColumnMappings.Add("PaymentRef", "PaymentRef")
            tableMapping.ColumnMappings.Add("VoucherNo", "VoucherNo")
            tableMapping.ColumnMappings.Add("TrialBalanceRef", "TrialBalanceRef")
            tableMapping.ColumnMappings.Add("ReversalFlag", "ReversalFlag")
            tableMapping.ColumnMappings.Add("RoundAdj", "RoundAdj")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("qTrnCode", "qTrnCode")
            tableMapping.ColumnMappings.Add("qProductType", "qProductType")
            tableMapping.ColumnMappings.Add("SettleID", "SettleID")
            tableMapping.ColumnMappings.Add("SettleGroup", "SettleGroup")
            tableMapping.ColumnMappings.Add("qVoucherID", "qVoucherID")
            tableMapping.ColumnMappings.Add("MasterBuyID", "MasterBuyID")
            tableMapping.ColumnMappings.Add("qTranMethod", "qTranMethod")
            tableMapping.ColumnMappings.Add("qCDSAcc", "qCDSAcc")
            tableMapping.ColumnMappings.Add("TradeDate", "TradeDate")
            tableMapping.ColumnMappings.Add("ValueDate", "ValueDate")
            tableMapping.ColumnMappings.Add("PayDate", "PayDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("qAssetAccType", "qAssetAccType")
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
            tableMapping.ColumnMappings.Add("GSTRevCharge", "GSTRevCharge")
            tableMapping.ColumnMappings.Add("CustodianFeeCC", "CustodianFeeCC")
            tableMapping.ColumnMappings.Add("CustodianFeeFC", "CustodianFeeFC")
            tableMapping.ColumnMappings.Add("CustodianCode", "CustodianCode")
            tableMapping.ColumnMappings.Add("CustDebitGL", "CustDebitGL")
            tableMapping.ColumnMappings.Add("CustCreditGL", "CustCreditGL")
            tableMapping.ColumnMappings.Add("CustSettleID", "CustSettleID")
            tableMapping.ColumnMappings.Add("CustCurrency", "CustCurrency")
            tableMapping.ColumnMappings.Add("SettFlag", "SettFlag")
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
            tableMapping.ColumnMappings.Add("DealerKeyInDate", "DealerKeyInDate")
            tableMapping.ColumnMappings.Add("DealerKeyInBy", "DealerKeyInBy")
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
            Me._commandCollection(0).CommandText = "SELECT        A.qSettleID, A.qSubSettleID, A.SettleDate, A.AccDate, A.RevDate, A.q"& _ 
                "EventTrxID, A.Remarks, A.qFundCode, A.qCurrencyCode, A.qCPCode, A.qPaymentModeID,"& _ 
                " A.SettleBankAcc, A.BankedAmt, A.BankGL, A.SettleAmt, A.SettleGL, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "A.FXGainsAmt, A.FXGainsGL, A.FCSettAmt, A.FCSettGL, A.FCSettCostAmt, A.F"& _ 
                "CSettCostGL, A.PaymentRef, A.VoucherNo, A.TrialBalanceRef, A.ReversalFlag, A.Round"& _ 
                "Adj, A.KeyInDate, A.KeyInBy, B.qTrnCode, B.qProductType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "B.SettleID, B.SettleGroup, B.qVoucherID, B.MasterBuyID, B.qTranMethod, B."& _ 
                "qCDSAcc, B.TradeDate, B.ValueDate, B.PayDate, B.MaturityDate, B.qAssetAccType, B."& _ 
                "TranPrice, B.fTranRefPrice, B.WSPrice, B.WSYTM, B.WSProfit, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "B.WSSettledValue, B.SettCurrency, B.qBankAccNo, B.PaymentEntity, B.qStock"& _ 
                "Code, B.ContractNote, B.ExchgRateSF, B.TranYTM, B.UnitFaceValue, B.CummFV, B.Cost"& _ 
                "SC, B.CostFC, B.CummCost, B.SCGrossProceed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "B.TranSCControl, B.AccSCControl, B.SCNetProceed, B.AccSCNetProceed, B.Tran"& _ 
                "Proceed, B.AccProceed, B.TranBuyCapital, B.AccCapital, B.TranIncome, B.AccTI, B.Tr"& _ 
                "anGains, B.AccGain, B.TranAmortAccre, B.AccAmortAccre, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "B.TranPreAcq, B.AccPreAcq, B.TranExpenses, B.AccExpenses, B.TranFXGnL, B.A"& _ 
                "ccFXGnL, B.MarriedDeal, B.BrokerageFee, B.ClearingFee, B.StampDuty, B.OtherFee, B"& _ 
                ".VAT, B.GSTRevCharge, B.CustodianFeeCC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "B.CustodianFeeFC, B.CustodianCode, B.CustDebitGL, B.CustCreditGL, B.CustSe"& _ 
                "ttleID, B.CustCurrency, B.SettFlag, B.qMasterID, B.qEvtDeclareID, B.PurchaseDate, "& _ 
                "B.CapProcDate, B.ProcessDate, B.CrossTrade, B.ContraTrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "B.LCD, B.NCD, B.ParcelID, B.CshRollOverFlag, B.ShortSellStatus, B.DealerKe"& _ 
                "yInDate, B.DealerKeyInBy"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM"&"            "&"BoDORDAVIOSettlementTrn AS A LEFT "& _ 
                "OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "BoDORDAVIOPositionTrn AS B ON"& _ 
                " A.qEventTrxID = B.qEventTrxID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "aaDORDAVIOFundSdf AS Fund ON A.qFundCode = Fund.qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE"&"        "& _ 
                "(A.ReversalFlag = 1) AND (A.AccDate = @accDate) AND (A.qFundCode LIKE @qfundcod"& _ 
                "e) AND (A.qSettleID NOT LIKE '%*R') AND (B.qStockCode LIKE @qStockcode) AND (B.qP"& _ 
                "roductType LIKE @qproductype) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "(Fund.Sha"& _ 
                "dowFlag = 0)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@accDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qfundcode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockcode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qproductype", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetDataBySettAccDate(ByVal accDate As Date, ByVal qfundcode As String, ByVal qStockcode As String, ByVal qproductype As String) As DsProGenBo.pBoDORDAVIOSettTranDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(accDate,Date)
            If (qfundcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qfundcode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(qfundcode,String)
            End If
            If (qStockcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockcode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(qStockcode,String)
            End If
            If (qproductype Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qproductype")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(qproductype,String)
            End If
            Dim dataTable As DsProGenBo.pBoDORDAVIOSettTranDataTable = New DsProGenBo.pBoDORDAVIOSettTranDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
