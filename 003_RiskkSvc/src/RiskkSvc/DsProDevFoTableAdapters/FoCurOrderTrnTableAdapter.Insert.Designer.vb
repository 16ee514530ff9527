Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProDevFoTableAdapters
    
    Partial Public Class FoCurOrderTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal qCurTrnID As String, ByVal qCurTrnCloseID As String, ByVal qGroupID As String, ByVal qInstructionID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qProductType As String, ByVal TradeDate As Date, ByVal SettleDate As Date, ByVal FixingDate As Date, ByVal DEV_MaturityDate As Global.System.Nullable(Of Date), ByVal CurrencyPair As String, ByVal BuyCur As String, ByVal SellCur As String, ByVal DEV_HedgeCurr As String, ByVal SettledCurr As String, ByVal DEV_FaceValue As Global.System.Nullable(Of Decimal), ByVal BuyWSAmt As Global.System.Nullable(Of Decimal), ByVal BuyRetailAmt As Global.System.Nullable(Of Decimal), ByVal SellWSAmt As Global.System.Nullable(Of Decimal), ByVal SellRetailAmt As Global.System.Nullable(Of Decimal), ByVal ExchgRateWS As Double, ByVal ExchgRateRetail As Double, ByVal OrderBuyWSAmt As Global.System.Nullable(Of Decimal), ByVal OrderBuyRetailAmt As Global.System.Nullable(Of Decimal), ByVal OrderSellWSAmt As Global.System.Nullable(Of Decimal), ByVal OrderSellRetailAmt As Global.System.Nullable(Of Decimal), ByVal OrderExchgRateWS As Global.System.Nullable(Of Double), ByVal OrderExchgRateRetail As Global.System.Nullable(Of Double), ByVal DEV_ForwardPointBank As Global.System.Nullable(Of Double), ByVal DEV_ForwardPointClient As Global.System.Nullable(Of Double), ByVal RefPriceWS As Double, ByVal RefPriceRetail As Double, ByVal CloseRefPrice As Double, ByVal WSProfit As Decimal, ByVal LastDonePrice As Decimal, ByVal qCPCode As String, ByVal qStockCode As String, ByVal Uploaded As String, ByVal ErrDesc As String, ByVal Remarks As String, ByVal qRepresentativeID As String, ByVal TreasuryDealer As String, ByVal Email_Status As String, ByVal vaHedgeTagKey As String, ByVal ValCode As String, ByVal ReferenceNo As String, ByVal OrderKeyInDate As Date, ByVal OrderKeyInBy As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As Integer
            If (qCurTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCurTrnID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qCurTrnID,String)
            End If
            If (qCurTrnCloseID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCurTrnCloseID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qCurTrnCloseID,String)
            End If
            If (qGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qGroupID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(qGroupID,String)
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
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(qFundCode,String)
            End If
            If (qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProductType")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(qProductType,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(TradeDate,Date)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(SettleDate,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(FixingDate,Date)
            If (DEV_MaturityDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DEV_MaturityDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CurrencyPair Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CurrencyPair")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CurrencyPair,String)
            End If
            If (BuyCur Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BuyCur,String)
            End If
            If (SellCur Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SellCur,String)
            End If
            If (DEV_HedgeCurr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DEV_HedgeCurr,String)
            End If
            If (SettledCurr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettledCurr")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SettledCurr,String)
            End If
            If (DEV_FaceValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DEV_FaceValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (BuyWSAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(BuyWSAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (BuyRetailAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(BuyRetailAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SellWSAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SellWSAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SellRetailAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SellRetailAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(ExchgRateWS,Double)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(ExchgRateRetail,Double)
            If (OrderBuyWSAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(OrderBuyWSAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (OrderBuyRetailAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(OrderBuyRetailAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OrderSellWSAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(OrderSellWSAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (OrderSellRetailAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(OrderSellRetailAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (OrderExchgRateWS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(OrderExchgRateWS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (OrderExchgRateRetail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(OrderExchgRateRetail.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DEV_ForwardPointBank.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DEV_ForwardPointBank.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DEV_ForwardPointClient.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DEV_ForwardPointClient.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(RefPriceWS,Double)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(RefPriceRetail,Double)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(CloseRefPrice,Double)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(WSProfit,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(LastDonePrice,Decimal)
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(qCPCode,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(qStockCode,String)
            End If
            If (Uploaded Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Uploaded")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Uploaded,String)
            End If
            If (ErrDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ErrDesc")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ErrDesc,String)
            End If
            If (Remarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remarks")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Remarks,String)
            End If
            If (qRepresentativeID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qRepresentativeID")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(qRepresentativeID,String)
            End If
            If (TreasuryDealer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TreasuryDealer")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(TreasuryDealer,String)
            End If
            If (Email_Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Status")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Email_Status,String)
            End If
            If (vaHedgeTagKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaHedgeTagKey")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(vaHedgeTagKey,String)
            End If
            If (ValCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ValCode")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ValCode,String)
            End If
            If (ReferenceNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReferenceNo")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ReferenceNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(OrderKeyInDate,Date)
            If (OrderKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderKeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(OrderKeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(DealerKeyInDate,Date)
            If (DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerKeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DealerKeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(KeyInBy,String)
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
