Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsBelnoVelBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
            Me._commandCollection(0).CommandText = "SELECT        BoDORDAVIOPositionTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionTrn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE       BoDORDAVIOPositionTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                CshRollOverFlag = @iFlag"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (qTrnCode = 'ZB') AND (qStockCode LIKE @StockCode) AND (qCPCode LIKE @CPCode) AND (TradeDate = @TradeDate)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iFlag", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CshRollOverFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsBelnoVelBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsBelnoVelBo.BoDORDAVIOPositionTrnDataTable = New dsBelnoVelBo.BoDORDAVIOPositionTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsBelnoVelBo.BoDORDAVIOPositionTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsBelnoVelBo) As Integer
            Return Me.Adapter.Update(dataSet, "BoDORDAVIOPositionTrn")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_qEventTrxID As String,  _
                    ByVal Original_qTrnCode As String,  _
                    ByVal Original_qProductType As String,  _
                    ByVal Original_SettleID As String,  _
                    ByVal Original_SettleGroup As String,  _
                    ByVal Original_qVoucherID As String,  _
                    ByVal Original_MasterBuyID As String,  _
                    ByVal Original_qTranMethod As Short,  _
                    ByVal Original_qFundCode As String,  _
                    ByVal Original_qCDSAcc As String,  _
                    ByVal Original_TradeDate As Date,  _
                    ByVal Original_ValueDate As Date,  _
                    ByVal Original_PayDate As Date,  _
                    ByVal Original_MaturityDate As Date,  _
                    ByVal Original_AccDate As Date,  _
                    ByVal Original_RevDate As Date,  _
                    ByVal Original_qAssetAccType As String,  _
                    ByVal Original_qCPCode As String,  _
                    ByVal Original_TranPrice As Double,  _
                    ByVal Original_fTranRefPrice As Double,  _
                    ByVal Original_WSPrice As Double,  _
                    ByVal Original_WSYTM As Double,  _
                    ByVal Original_WSProfit As Decimal,  _
                    ByVal Original_WSSettledValue As Decimal,  _
                    ByVal Original_SettCurrency As String,  _
                    ByVal Original_qBankAccNo As String,  _
                    ByVal Original_PaymentEntity As String,  _
                    ByVal Original_qStockCode As String,  _
                    ByVal Original_ContractNote As String,  _
                    ByVal Original_ExchgRateSF As Double,  _
                    ByVal Original_TranYTM As Double,  _
                    ByVal Original_UnitFaceValue As Decimal,  _
                    ByVal Original_CummFV As Decimal,  _
                    ByVal Original_CostSC As Decimal,  _
                    ByVal Original_CostFC As Decimal,  _
                    ByVal Original_CummCost As Decimal,  _
                    ByVal Original_SCGrossProceed As Decimal,  _
                    ByVal Original_TranSCControl As Decimal,  _
                    ByVal Original_AccSCControl As String,  _
                    ByVal Original_SCNetProceed As Decimal,  _
                    ByVal Original_AccSCNetProceed As String,  _
                    ByVal Original_TranProceed As Decimal,  _
                    ByVal Original_AccProceed As String,  _
                    ByVal Original_TranBuyCapital As Decimal,  _
                    ByVal Original_AccCapital As String,  _
                    ByVal Original_TranIncome As Decimal,  _
                    ByVal Original_AccTI As String,  _
                    ByVal Original_TranGains As Decimal,  _
                    ByVal Original_AccGain As String,  _
                    ByVal Original_TranAmortAccre As Decimal,  _
                    ByVal Original_AccAmortAccre As String,  _
                    ByVal Original_TranPreAcq As Decimal,  _
                    ByVal Original_AccPreAcq As String,  _
                    ByVal Original_TranExpenses As Decimal,  _
                    ByVal Original_AccExpenses As String,  _
                    ByVal Original_TranFXGnL As Decimal,  _
                    ByVal Original_AccFXGnL As String,  _
                    ByVal Original_MarriedDeal As String,  _
                    ByVal Original_BrokerageFee As Decimal,  _
                    ByVal Original_ClearingFee As Decimal,  _
                    ByVal Original_StampDuty As Decimal,  _
                    ByVal Original_OtherFee As Decimal,  _
                    ByVal Original_VAT As Decimal,  _
                    ByVal Original_VATF As Decimal,  _
                    ByVal Original_SalesTax As Decimal,  _
                    ByVal Original_TransactionLevy As Decimal,  _
                    ByVal Original_GSTRevCharge As Decimal,  _
                    ByVal Original_CustodianFeeCC As Decimal,  _
                    ByVal Original_CustodianFeeFC As Decimal,  _
                    ByVal Original_CustodianCode As String,  _
                    ByVal Original_CustDebitGL As String,  _
                    ByVal Original_CustCreditGL As String,  _
                    ByVal Original_CustSettleID As String,  _
                    ByVal Original_CustCurrency As String,  _
                    ByVal Original_SettFlag As Short,  _
                    ByVal Original_ReversalFlag As Short,  _
                    ByVal Original_TrialBalanceRef As String,  _
                    ByVal Original_qMasterID As String,  _
                    ByVal Original_qEvtDeclareID As String,  _
                    ByVal Original_PurchaseDate As Date,  _
                    ByVal Original_CapProcDate As Date,  _
                    ByVal Original_ProcessDate As Date,  _
                    ByVal Original_CrossTrade As Short,  _
                    ByVal Original_ContraTrade As Short,  _
                    ByVal Original_LCD As Date,  _
                    ByVal Original_NCD As Date,  _
                    ByVal Original_ParcelID As String,  _
                    ByVal Original_CshRollOverFlag As Integer,  _
                    ByVal Original_ShortSellStatus As Integer,  _
                    ByVal Original_qInvType As String,  _
                    ByVal Original_DealerKeyInDate As Date,  _
                    ByVal Original_DealerKeyInBy As String,  _
                    ByVal Original_KeyInDate As Date,  _
                    ByVal Original_KeyInBy As String) As Integer
            If (Original_qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEventTrxID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qEventTrxID,String)
            End If
            If (Original_qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTrnCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qTrnCode,String)
            End If
            If (Original_qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qProductType")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_qProductType,String)
            End If
            If (Original_SettleID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettleID")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_SettleID,String)
            End If
            If (Original_SettleGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettleGroup")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SettleGroup,String)
            End If
            If (Original_qVoucherID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qVoucherID")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_qVoucherID,String)
            End If
            If (Original_MasterBuyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MasterBuyID")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_MasterBuyID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_qTranMethod,Short)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_qFundCode,String)
            End If
            If (Original_qCDSAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCDSAcc")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_qCDSAcc,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_TradeDate,Date)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ValueDate,Date)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PayDate,Date)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_MaturityDate,Date)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_AccDate,Date)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_RevDate,Date)
            If (Original_qAssetAccType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAssetAccType")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_qAssetAccType,String)
            End If
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_qCPCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_TranPrice,Double)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_fTranRefPrice,Double)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_WSPrice,Double)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_WSYTM,Double)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_WSProfit,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_WSSettledValue,Decimal)
            If (Original_SettCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettCurrency")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_SettCurrency,String)
            End If
            If (Original_qBankAccNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qBankAccNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_qBankAccNo,String)
            End If
            If (Original_PaymentEntity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentEntity")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_PaymentEntity,String)
            End If
            If (Original_qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStockCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_qStockCode,String)
            End If
            If (Original_ContractNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContractNote")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_ContractNote,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_ExchgRateSF,Double)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_TranYTM,Double)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_UnitFaceValue,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_CummFV,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_CostSC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_CostFC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_CummCost,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_SCGrossProceed,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_TranSCControl,Decimal)
            If (Original_AccSCControl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccSCControl")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_AccSCControl,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_SCNetProceed,Decimal)
            If (Original_AccSCNetProceed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccSCNetProceed")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_AccSCNetProceed,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_TranProceed,Decimal)
            If (Original_AccProceed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccProceed")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_AccProceed,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_TranBuyCapital,Decimal)
            If (Original_AccCapital Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccCapital")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_AccCapital,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_TranIncome,Decimal)
            If (Original_AccTI Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccTI")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_AccTI,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_TranGains,Decimal)
            If (Original_AccGain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccGain")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_AccGain,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_TranAmortAccre,Decimal)
            If (Original_AccAmortAccre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccAmortAccre")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_AccAmortAccre,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_TranPreAcq,Decimal)
            If (Original_AccPreAcq Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccPreAcq")
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_AccPreAcq,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_TranExpenses,Decimal)
            If (Original_AccExpenses Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccExpenses")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_AccExpenses,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_TranFXGnL,Decimal)
            If (Original_AccFXGnL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccFXGnL")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_AccFXGnL,String)
            End If
            If (Original_MarriedDeal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MarriedDeal")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_MarriedDeal,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_BrokerageFee,Decimal)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_ClearingFee,Decimal)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_StampDuty,Decimal)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_OtherFee,Decimal)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_VAT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_VATF,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_SalesTax,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_TransactionLevy,Decimal)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_GSTRevCharge,Decimal)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_CustodianFeeCC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_CustodianFeeFC,Decimal)
            If (Original_CustodianCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustodianCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_CustodianCode,String)
            End If
            If (Original_CustDebitGL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustDebitGL")
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_CustDebitGL,String)
            End If
            If (Original_CustCreditGL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustCreditGL")
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_CustCreditGL,String)
            End If
            If (Original_CustSettleID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustSettleID")
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_CustSettleID,String)
            End If
            If (Original_CustCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustCurrency")
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_CustCurrency,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_SettFlag,Short)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_ReversalFlag,Short)
            If (Original_TrialBalanceRef Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TrialBalanceRef")
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_TrialBalanceRef,String)
            End If
            If (Original_qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qMasterID")
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_qMasterID,String)
            End If
            If (Original_qEvtDeclareID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEvtDeclareID")
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_qEvtDeclareID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_PurchaseDate,Date)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_CapProcDate,Date)
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_ProcessDate,Date)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_CrossTrade,Short)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_ContraTrade,Short)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_LCD,Date)
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_NCD,Date)
            If (Original_ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParcelID")
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_ParcelID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_CshRollOverFlag,Integer)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_ShortSellStatus,Integer)
            If (Original_qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qInvType")
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_qInvType,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_DealerKeyInDate,Date)
            If (Original_DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerKeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_DealerKeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_KeyInBy,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
