Namespace RiskkSvc.DsProEqtFoTableAdapters
    
    Partial Public Class FoEqtPositionTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByUploadedNStockCycle_Omgeo(ByVal vaUploaded As String, ByVal iCycle As Global.System.Nullable(Of Integer), ByVal TradeDate As Global.System.Nullable(Of Date)) As DsProEqtFo.FoEqtPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(41)
            If (vaUploaded Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(vaUploaded,String)
            End If
            If (iCycle.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(iCycle.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TradeDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(TradeDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DsProEqtFo.FoEqtPositionTrnDataTable = New DsProEqtFo.FoEqtPositionTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByUploadTagForOmgeo(ByVal UploadTag As String, ByVal OmgeoFlag As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(42)
            If (UploadTag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UploadTag")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(UploadTag,String)
            End If
            If (OmgeoFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OmgeoFlag")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(OmgeoFlag,String)
            End If
            Dim dataTable As DsProEqtFo.FoEqtPositionTrnDataTable = New DsProEqtFo.FoEqtPositionTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForPrintConfirmation(ByVal TrnCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(43)
            If (TrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrnCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TrnCode,String)
            End If
            Dim dataTable As DsProEqtFo.FoEqtPositionTrnDataTable = New DsProEqtFo.FoEqtPositionTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForTranApproval(ByVal CAClass As String, ByVal TradeDate As Date) As DsProEqtFo.FoEqtPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(44)
            If (CAClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CAClass")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CAClass,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(TradeDate,Date)
            Dim dataTable As DsProEqtFo.FoEqtPositionTrnDataTable = New DsProEqtFo.FoEqtPositionTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForTranApproval_Order(ByVal CAClass As String, ByVal TradeDate As Date) As DsProEqtFo.FoEqtPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(45)
            If (CAClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CAClass")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CAClass,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(TradeDate,Date)
            Dim dataTable As DsProEqtFo.FoEqtPositionTrnDataTable = New DsProEqtFo.FoEqtPositionTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetWithdrawalTrnByFundStock(ByVal FundCode As String, ByVal StockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(46)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundCode,String)
            End If
            If (StockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StockCode,String)
            End If
            Dim dataTable As DsProEqtFo.FoEqtPositionTrnDataTable = New DsProEqtFo.FoEqtPositionTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProEqtFo.FoEqtPositionTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProEqtFo) As Integer
            Return Me.Adapter.Update(dataSet, "FoEqtPositionTrn")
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
                    ByVal Original_qOrderID As String,  _
                    ByVal Original_qStkTrnID As String,  _
                    ByVal Original_OrderGrpID As String,  _
                    ByVal Original_qInstructionID As String,  _
                    ByVal Original_qTrnCode As String,  _
                    ByVal Original_qManagerCode As String,  _
                    ByVal Original_qFundCode As String,  _
                    ByVal Original_qStockCode As String,  _
                    ByVal Original_SettCurrency As String,  _
                    ByVal Original_OrderQty As Decimal,  _
                    ByVal Original_OrderMV As Decimal,  _
                    ByVal Original_OrderCost As Decimal,  _
                    ByVal Original_OrderPrice As Double,  _
                    ByVal Original_WSPrice As Double,  _
                    ByVal Original_qIssuerCode As String,  _
                    ByVal Original_qIssuerGrpCode As String,  _
                    ByVal Original_AlloQty As Decimal,  _
                    ByVal Original_AlloMv As Decimal,  _
                    ByVal Original_AlloCost As Decimal,  _
                    ByVal Original_AlloPrice As Double,  _
                    ByVal Original_WSProfit As Decimal,  _
                    ByVal Original_WSSettledValue As Decimal,  _
                    ByVal Original_GrossProceed As Decimal,  _
                    ByVal Original_NetProceed As Decimal,  _
                    ByVal Original_TradeDate As Date,  _
                    ByVal Original_SettleDate As Date,  _
                    ByVal Original_ValueDate As Date,  _
                    ByVal Original_CrossTrade As Short,  _
                    ByVal Original_CDOrder As Short,  _
                    ByVal Original_GTC As Short,  _
                    ByVal Original_CustodianCode As String,  _
                    ByVal Original_qCPCode As String,  _
                    ByVal Original_MarriedDeal As String,  _
                    ByVal Original_MarriedBroRate As Double,  _
                    ByVal Original_ExchgRateSF As Double,  _
                    ByVal Original_BrokerageFee As Decimal,  _
                    ByVal Original_ClearingFee As Decimal,  _
                    ByVal Original_StampDuty As Decimal,  _
                    ByVal Original_OtherFee As Decimal,  _
                    ByVal Original_VAT As Decimal,  _
                    ByVal Original_VATF As Decimal,  _
                    ByVal Original_SalesTax As Decimal,  _
                    ByVal Original_TransactionLevy As Decimal,  _
                    ByVal Original_GSTRevCharge As Decimal,  _
                    ByVal Original_Uploaded As String,  _
                    ByVal Original_OmgeoFlag As String,  _
                    ByVal Original_Inactive As Short,  _
                    ByVal Original_OrderChannel As String,  _
                    ByVal Original_qOrderBreachID As String,  _
                    ByVal Original_qAlloBreachID As String,  _
                    ByVal Original_FXCurrency As String,  _
                    ByVal Original_FXRate As Double,  _
                    ByVal Original_FXNetProceed As Decimal,  _
                    ByVal Original_ApprovedDate As Date,  _
                    ByVal Original_ApprovedBy As String,  _
                    ByVal Original_DealerKeyInDate As Date,  _
                    ByVal Original_DealerKeyInBy As String,  _
                    ByVal Original_KeyInDate As Date,  _
                    ByVal Original_KeyInBy As String) As Integer
            If (Original_qOrderID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qOrderID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qOrderID,String)
            End If
            If (Original_qStkTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStkTrnID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qStkTrnID,String)
            End If
            If (Original_OrderGrpID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderGrpID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_OrderGrpID,String)
            End If
            If (Original_qInstructionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qInstructionID")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_qInstructionID,String)
            End If
            If (Original_qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTrnCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_qTrnCode,String)
            End If
            If (Original_qManagerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qManagerCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_qManagerCode,String)
            End If
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_qFundCode,String)
            End If
            If (Original_qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStockCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_qStockCode,String)
            End If
            If (Original_SettCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettCurrency")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SettCurrency,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_OrderQty,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_OrderMV,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_OrderCost,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_OrderPrice,Double)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_WSPrice,Double)
            If (Original_qIssuerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIssuerCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_qIssuerCode,String)
            End If
            If (Original_qIssuerGrpCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIssuerGrpCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_qIssuerGrpCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_AlloQty,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_AlloMv,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_AlloCost,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_AlloPrice,Double)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_WSProfit,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_WSSettledValue,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_GrossProceed,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_NetProceed,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_TradeDate,Date)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_SettleDate,Date)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_ValueDate,Date)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_CrossTrade,Short)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_CDOrder,Short)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_GTC,Short)
            If (Original_CustodianCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustodianCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_CustodianCode,String)
            End If
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_qCPCode,String)
            End If
            If (Original_MarriedDeal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MarriedDeal")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_MarriedDeal,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_MarriedBroRate,Double)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_ExchgRateSF,Double)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_BrokerageFee,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_ClearingFee,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_StampDuty,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_OtherFee,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_VAT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_VATF,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_SalesTax,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_TransactionLevy,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_GSTRevCharge,Decimal)
            If (Original_Uploaded Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Uploaded")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Uploaded,String)
            End If
            If (Original_OmgeoFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OmgeoFlag")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_OmgeoFlag,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Inactive,Short)
            If (Original_OrderChannel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderChannel")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_OrderChannel,String)
            End If
            If (Original_qOrderBreachID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qOrderBreachID")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_qOrderBreachID,String)
            End If
            If (Original_qAlloBreachID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAlloBreachID")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_qAlloBreachID,String)
            End If
            If (Original_FXCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FXCurrency")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_FXCurrency,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_FXRate,Double)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_FXNetProceed,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_ApprovedDate,Date)
            If (Original_ApprovedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ApprovedBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_ApprovedBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_DealerKeyInDate,Date)
            If (Original_DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerKeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_DealerKeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_KeyInBy,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal qOrderID As String,  _
                    ByVal qStkTrnID As String,  _
                    ByVal OrderGrpID As String,  _
                    ByVal qInstructionID As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qManagerCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal SettCurrency As String,  _
                    ByVal OrderQty As Decimal,  _
                    ByVal OrderMV As Decimal,  _
                    ByVal OrderCost As Decimal,  _
                    ByVal OrderPrice As Double,  _
                    ByVal WSPrice As Double,  _
                    ByVal qIssuerCode As String,  _
                    ByVal qIssuerGrpCode As String,  _
                    ByVal AlloQty As Decimal,  _
                    ByVal AlloMv As Decimal,  _
                    ByVal AlloCost As Decimal,  _
                    ByVal AlloPrice As Double,  _
                    ByVal WSProfit As Decimal,  _
                    ByVal WSSettledValue As Decimal,  _
                    ByVal GrossProceed As Decimal,  _
                    ByVal NetProceed As Decimal,  _
                    ByVal TradeDate As Date,  _
                    ByVal SettleDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal CrossTrade As Short,  _
                    ByVal CDOrder As Short,  _
                    ByVal GTC As Short,  _
                    ByVal CustodianCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal MarriedDeal As String,  _
                    ByVal MarriedBroRate As Double,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal ClearingFee As Decimal,  _
                    ByVal StampDuty As Decimal,  _
                    ByVal OtherFee As Decimal,  _
                    ByVal VAT As Decimal,  _
                    ByVal VATF As Decimal,  _
                    ByVal SalesTax As Decimal,  _
                    ByVal TransactionLevy As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal Uploaded As String,  _
                    ByVal OmgeoFlag As String,  _
                    ByVal Inactive As Short,  _
                    ByVal ErrDesc As String,  _
                    ByVal Remark As String,  _
                    ByVal VWAP As String,  _
                    ByVal OrderChannel As String,  _
                    ByVal qOrderBreachID As String,  _
                    ByVal qAlloBreachID As String,  _
                    ByVal FXCurrency As String,  _
                    ByVal FXRate As Double,  _
                    ByVal FXNetProceed As Decimal,  _
                    ByVal ApprovedDate As Date,  _
                    ByVal ApprovedBy As String,  _
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As Integer
            If (qOrderID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qOrderID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qOrderID,String)
            End If
            If (qStkTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStkTrnID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qStkTrnID,String)
            End If
            If (OrderGrpID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderGrpID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(OrderGrpID,String)
            End If
            If (qInstructionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInstructionID")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(qInstructionID,String)
            End If
            If (qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTrnCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(qTrnCode,String)
            End If
            If (qManagerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qManagerCode")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(qManagerCode,String)
            End If
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(qFundCode,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(qStockCode,String)
            End If
            If (SettCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettCurrency")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SettCurrency,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(OrderQty,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(OrderMV,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(OrderCost,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(OrderPrice,Double)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(WSPrice,Double)
            If (qIssuerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIssuerCode")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(qIssuerCode,String)
            End If
            If (qIssuerGrpCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIssuerGrpCode")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(qIssuerGrpCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(AlloQty,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(AlloMv,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(AlloCost,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(AlloPrice,Double)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(WSProfit,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(WSSettledValue,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(GrossProceed,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(NetProceed,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(TradeDate,Date)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(SettleDate,Date)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(ValueDate,Date)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(CrossTrade,Short)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(CDOrder,Short)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(GTC,Short)
            If (CustodianCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustodianCode")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CustodianCode,String)
            End If
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(qCPCode,String)
            End If
            If (MarriedDeal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MarriedDeal")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MarriedDeal,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(MarriedBroRate,Double)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(ExchgRateSF,Double)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(BrokerageFee,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(ClearingFee,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(StampDuty,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(OtherFee,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(VAT,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(VATF,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(SalesTax,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(TransactionLevy,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(GSTRevCharge,Decimal)
            If (Uploaded Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Uploaded")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Uploaded,String)
            End If
            If (OmgeoFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OmgeoFlag")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(OmgeoFlag,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Inactive,Short)
            If (ErrDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ErrDesc")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ErrDesc,String)
            End If
            If (Remark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remark")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Remark,String)
            End If
            If (VWAP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VWAP")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(VWAP,String)
            End If
            If (OrderChannel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderChannel")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(OrderChannel,String)
            End If
            If (qOrderBreachID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qOrderBreachID")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(qOrderBreachID,String)
            End If
            If (qAlloBreachID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAlloBreachID")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(qAlloBreachID,String)
            End If
            If (FXCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FXCurrency")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(FXCurrency,String)
            End If
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(FXRate,Double)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(FXNetProceed,Decimal)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(ApprovedDate,Date)
            If (ApprovedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ApprovedBy")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ApprovedBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(DealerKeyInDate,Date)
            If (DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerKeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DealerKeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(KeyInBy,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
