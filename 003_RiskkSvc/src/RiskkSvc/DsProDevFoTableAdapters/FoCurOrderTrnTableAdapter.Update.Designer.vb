Namespace RiskkSvc.DsProDevFoTableAdapters
    
    Partial Public Class FoCurOrderTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal qCurTrnID As String, ByVal qCurTrnCloseID As String, ByVal qGroupID As String, ByVal qInstructionID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qProductType As String, ByVal TradeDate As Date, ByVal SettleDate As Date, ByVal FixingDate As Date, ByVal DEV_MaturityDate As Global.System.Nullable(Of Date), ByVal CurrencyPair As String, ByVal BuyCur As String, ByVal SellCur As String, ByVal DEV_HedgeCurr As String, ByVal SettledCurr As String, ByVal DEV_FaceValue As Global.System.Nullable(Of Decimal), ByVal BuyWSAmt As Global.System.Nullable(Of Decimal), ByVal BuyRetailAmt As Global.System.Nullable(Of Decimal), ByVal SellWSAmt As Global.System.Nullable(Of Decimal), ByVal SellRetailAmt As Global.System.Nullable(Of Decimal), ByVal ExchgRateWS As Double, ByVal ExchgRateRetail As Double, ByVal OrderBuyWSAmt As Global.System.Nullable(Of Decimal), ByVal OrderBuyRetailAmt As Global.System.Nullable(Of Decimal), ByVal OrderSellWSAmt As Global.System.Nullable(Of Decimal), ByVal OrderSellRetailAmt As Global.System.Nullable(Of Decimal), ByVal OrderExchgRateWS As Global.System.Nullable(Of Double), ByVal OrderExchgRateRetail As Global.System.Nullable(Of Double), ByVal DEV_ForwardPointBank As Global.System.Nullable(Of Double), ByVal DEV_ForwardPointClient As Global.System.Nullable(Of Double), ByVal RefPriceWS As Double, ByVal RefPriceRetail As Double, ByVal CloseRefPrice As Double, ByVal WSProfit As Decimal, ByVal LastDonePrice As Decimal, ByVal qCPCode As String, ByVal qStockCode As String, ByVal Uploaded As String, ByVal ErrDesc As String, ByVal Remarks As String, ByVal qRepresentativeID As String, ByVal TreasuryDealer As String, ByVal Email_Status As String, ByVal vaHedgeTagKey As String, ByVal ValCode As String, ByVal ReferenceNo As String, ByVal OrderKeyInDate As Date, ByVal OrderKeyInBy As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_qCurTrnID As String, ByVal Original_qCurTrnCloseID As String, ByVal Original_qGroupID As String, ByVal Original_qInstructionID As String, ByVal Original_qTrnCode As String, ByVal Original_qFundCode As String, ByVal Original_qProductType As String, ByVal Original_TradeDate As Date, ByVal Original_SettleDate As Date, ByVal Original_FixingDate As Date, ByVal Original_DEV_MaturityDate As Global.System.Nullable(Of Date), ByVal Original_CurrencyPair As String, ByVal Original_BuyCur As String, ByVal Original_SellCur As String, ByVal Original_DEV_HedgeCurr As String, ByVal Original_SettledCurr As String, ByVal Original_DEV_FaceValue As Global.System.Nullable(Of Decimal), ByVal Original_BuyWSAmt As Global.System.Nullable(Of Decimal), ByVal Original_BuyRetailAmt As Global.System.Nullable(Of Decimal), ByVal Original_SellWSAmt As Global.System.Nullable(Of Decimal), ByVal Original_SellRetailAmt As Global.System.Nullable(Of Decimal), ByVal Original_ExchgRateWS As Double, ByVal Original_ExchgRateRetail As Double, ByVal Original_OrderBuyWSAmt As Global.System.Nullable(Of Decimal), ByVal Original_OrderBuyRetailAmt As Global.System.Nullable(Of Decimal), ByVal Original_OrderSellWSAmt As Global.System.Nullable(Of Decimal), ByVal Original_OrderSellRetailAmt As Global.System.Nullable(Of Decimal), ByVal Original_OrderExchgRateWS As Global.System.Nullable(Of Double), ByVal Original_OrderExchgRateRetail As Global.System.Nullable(Of Double), ByVal Original_DEV_ForwardPointBank As Global.System.Nullable(Of Double), ByVal Original_DEV_ForwardPointClient As Global.System.Nullable(Of Double), ByVal Original_RefPriceWS As Double, ByVal Original_RefPriceRetail As Double, ByVal Original_CloseRefPrice As Double, ByVal Original_WSProfit As Decimal, ByVal Original_LastDonePrice As Decimal, ByVal Original_qCPCode As String, ByVal Original_qStockCode As String, ByVal Original_Uploaded As String, ByVal Original_qRepresentativeID As String, ByVal Original_TreasuryDealer As String, ByVal Original_Email_Status As String, ByVal Original_vaHedgeTagKey As String, ByVal Original_ValCode As String, ByVal Original_ReferenceNo As String, ByVal Original_OrderKeyInDate As Date, ByVal Original_OrderKeyInBy As String, ByVal Original_DealerKeyInDate As Date, ByVal Original_DealerKeyInBy As String, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            If (qCurTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCurTrnID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qCurTrnID,String)
            End If
            If (qCurTrnCloseID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCurTrnCloseID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qCurTrnCloseID,String)
            End If
            If (qGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qGroupID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qGroupID,String)
            End If
            If (qInstructionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInstructionID")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(qInstructionID,String)
            End If
            If (qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(qTrnCode,String)
            End If
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(qFundCode,String)
            End If
            If (qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProductType")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(qProductType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TradeDate,Date)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SettleDate,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FixingDate,Date)
            If (DEV_MaturityDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DEV_MaturityDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CurrencyPair Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CurrencyPair")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CurrencyPair,String)
            End If
            If (BuyCur Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(BuyCur,String)
            End If
            If (SellCur Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SellCur,String)
            End If
            If (DEV_HedgeCurr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DEV_HedgeCurr,String)
            End If
            If (SettledCurr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettledCurr")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SettledCurr,String)
            End If
            If (DEV_FaceValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DEV_FaceValue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (BuyWSAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(BuyWSAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (BuyRetailAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(BuyRetailAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SellWSAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SellWSAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SellRetailAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SellRetailAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ExchgRateWS,Double)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ExchgRateRetail,Double)
            If (OrderBuyWSAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(OrderBuyWSAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (OrderBuyRetailAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(OrderBuyRetailAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OrderSellWSAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(OrderSellWSAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (OrderSellRetailAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(OrderSellRetailAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (OrderExchgRateWS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(OrderExchgRateWS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (OrderExchgRateRetail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(OrderExchgRateRetail.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DEV_ForwardPointBank.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DEV_ForwardPointBank.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DEV_ForwardPointClient.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DEV_ForwardPointClient.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(RefPriceWS,Double)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(RefPriceRetail,Double)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CloseRefPrice,Double)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(WSProfit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(LastDonePrice,Decimal)
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(qCPCode,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(qStockCode,String)
            End If
            If (Uploaded Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Uploaded")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Uploaded,String)
            End If
            If (ErrDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ErrDesc")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ErrDesc,String)
            End If
            If (Remarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remarks")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Remarks,String)
            End If
            If (qRepresentativeID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qRepresentativeID")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(qRepresentativeID,String)
            End If
            If (TreasuryDealer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TreasuryDealer")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TreasuryDealer,String)
            End If
            If (Email_Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Status")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Email_Status,String)
            End If
            If (vaHedgeTagKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaHedgeTagKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(vaHedgeTagKey,String)
            End If
            If (ValCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ValCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ValCode,String)
            End If
            If (ReferenceNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReferenceNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ReferenceNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(OrderKeyInDate,Date)
            If (OrderKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(OrderKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(DealerKeyInDate,Date)
            If (DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(DealerKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(KeyInBy,String)
            End If
            If (Original_qCurTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCurTrnID")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_qCurTrnID,String)
            End If
            If (Original_qCurTrnCloseID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCurTrnCloseID")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_qCurTrnCloseID,String)
            End If
            If (Original_qGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qGroupID")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_qGroupID,String)
            End If
            If (Original_qInstructionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qInstructionID")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_qInstructionID,String)
            End If
            If (Original_qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_qTrnCode,String)
            End If
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_qFundCode,String)
            End If
            If (Original_qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qProductType")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_qProductType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_TradeDate,Date)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_SettleDate,Date)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_FixingDate,Date)
            If (Original_DEV_MaturityDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_DEV_MaturityDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_CurrencyPair Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CurrencyPair")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_CurrencyPair,String)
            End If
            If (Original_BuyCur Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_BuyCur,String)
            End If
            If (Original_SellCur Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_SellCur,String)
            End If
            If (Original_DEV_HedgeCurr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_DEV_HedgeCurr,String)
            End If
            If (Original_SettledCurr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettledCurr")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_SettledCurr,String)
            End If
            If (Original_DEV_FaceValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_DEV_FaceValue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_BuyWSAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_BuyWSAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_BuyRetailAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_BuyRetailAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_SellWSAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_SellWSAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_SellRetailAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_SellRetailAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_ExchgRateWS,Double)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ExchgRateRetail,Double)
            If (Original_OrderBuyWSAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_OrderBuyWSAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderBuyRetailAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_OrderBuyRetailAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderSellWSAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_OrderSellWSAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderSellRetailAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_OrderSellRetailAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderExchgRateWS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_OrderExchgRateWS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderExchgRateRetail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_OrderExchgRateRetail.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_DEV_ForwardPointBank.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DEV_ForwardPointBank.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_DEV_ForwardPointClient.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DEV_ForwardPointClient.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_RefPriceWS,Double)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_RefPriceRetail,Double)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_CloseRefPrice,Double)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_WSProfit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_LastDonePrice,Decimal)
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_qCPCode,String)
            End If
            If (Original_qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_qStockCode,String)
            End If
            If (Original_Uploaded Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Uploaded")
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Uploaded,String)
            End If
            If (Original_qRepresentativeID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qRepresentativeID")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_qRepresentativeID,String)
            End If
            If (Original_TreasuryDealer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TreasuryDealer")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_TreasuryDealer,String)
            End If
            If (Original_Email_Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Status")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Email_Status,String)
            End If
            If (Original_vaHedgeTagKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_vaHedgeTagKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_vaHedgeTagKey,String)
            End If
            If (Original_ValCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ValCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_ValCode,String)
            End If
            If (Original_ReferenceNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ReferenceNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_ReferenceNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_OrderKeyInDate,Date)
            If (Original_OrderKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_OrderKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_DealerKeyInDate,Date)
            If (Original_DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DealerKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_KeyInBy,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
