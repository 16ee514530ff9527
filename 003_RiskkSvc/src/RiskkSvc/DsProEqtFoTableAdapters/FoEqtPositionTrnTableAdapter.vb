' Runs parameterised SqlClient commands for one table: a wide Update that fills
' Adapter.UpdateCommand from 62 new values and 59 Original_ values, a shorter Update that forwards
' to it while keeping three columns at their Original_ values, three counts read through
' ExecuteScalar as nullable integers, and a delete by trade date. Each method reuses a command the
' adapter holds, so parameter values stay on that command between calls and are overwritten in
' place. Each method also opens the connection only if it is not open. In a Finally, it closes the
' connection only if it was Closed beforehand, so a connection the caller opened stays open.
Imports System.Data.SqlClient

Imports ValmeLor.FoCommonCls
Imports ValmeLor.FoUT
Imports ValmeLor.FoCommonClsLink

Namespace RiskkSvc.DsProEqtFoTableAdapters
Partial Public Class FoEqtPositionTrnTableAdapter
    Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Copies every argument into UpdateCommand.Parameters by fixed position, runs the command
        ''' once and returns the row count ExecuteNonQuery reports. The 62 new values fill slots 0
        ''' to 61 in declaration order, and the 59 Original_ values fill slots 62 to 120.
        ''' Reordering, adding or removing a parameter here needs the same change to the command's
        ''' parameter list, or values land in the wrong slots. Nothing is executed until every slot
        ''' has been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
        Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
        Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal qOrderID As String, ByVal qStkTrnID As String, ByVal OrderGrpID As String,
                   ByVal qInstructionID As String, ByVal qTrnCode As String, ByVal qManagerCode As String, ByVal qFundCode As String,
                   ByVal qStockCode As String, ByVal SettCurrency As String, ByVal OrderQty As Decimal, ByVal OrderMV As Decimal, ByVal OrderCost As Decimal, ByVal OrderPrice As Double,
                   ByVal WSPrice As Double, ByVal qIssuerCode As String, ByVal qIssuerGrpCode As String, ByVal AlloQty As Decimal,
                   ByVal AlloMv As Decimal, ByVal AlloCost As Decimal, ByVal AlloPrice As Double, ByVal WSProfit As Decimal,
                   ByVal WSSettledValue As Decimal, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal TradeDate As Date,
                   ByVal SettleDate As Date, ByVal ValueDate As Date, ByVal CrossTrade As Short, ByVal CDOrder As Short, ByVal GTC As Short,
                   ByVal CustodianCode As String, ByVal qCPCode As String, ByVal MarriedDeal As String, ByVal MarriedBroRate As Double,
                   ByVal ExchgRateSF As Double, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal,
                   ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal,
                   ByVal GSTRevCharge As Decimal, ByVal Uploaded As String, ByVal OmgeoFlag As String, ByVal Inactive As Short, ByVal ErrDesc As String,
                   ByVal Remark As String, ByVal VWAP As String, ByVal OrderChannel As String, ByVal qOrderBreachID As String, ByVal qAlloBreachID As String,
                   ByVal FXCurrency As String, ByVal FXRate As Double, ByVal FXNetProceed As Decimal, ByVal ApprovedDate As Date, ByVal ApprovedBy As String,
                   ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String,
                   ByVal Original_qOrderID As String, ByVal Original_qStkTrnID As String, ByVal Original_OrderGrpID As String, ByVal Original_qInstructionID As String,
                   ByVal Original_qTrnCode As String, ByVal Original_qManagerCode As String, ByVal Original_qFundCode As String, ByVal Original_qStockCode As String,
                   ByVal Original_SettCurrency As String, ByVal Original_OrderQty As Decimal, ByVal Original_OrderMV As Decimal, ByVal Original_OrderCost As Decimal, ByVal Original_OrderPrice As Double,
                   ByVal Original_WSPrice As Double, ByVal Original_qIssuerCode As String, ByVal Original_qIssuerGrpCode As String, ByVal Original_AlloQty As Decimal,
                   ByVal Original_AlloMv As Decimal, ByVal Original_AlloCost As Decimal, ByVal Original_AlloPrice As Double,
                   ByVal Original_WSProfit As Decimal, ByVal Original_WSSettledValue As Decimal,
                   ByVal Original_GrossProceed As Decimal, ByVal Original_NetProceed As Decimal, ByVal Original_TradeDate As Date,
                   ByVal Original_SettleDate As Date, ByVal Original_ValueDate As Date, ByVal Original_CrossTrade As Short, ByVal Original_CDOrder As Short, ByVal Original_GTC As Short,
                   ByVal Original_CustodianCode As String, ByVal Original_qCPCode As String, ByVal Original_MarriedDeal As String, ByVal Original_MarriedBroRate As Double,
                   ByVal Original_ExchgRateSF As Double, ByVal Original_BrokerageFee As Decimal, ByVal Original_ClearingFee As Decimal, ByVal Original_StampDuty As Decimal, ByVal Original_OtherFee As Decimal,
                   ByVal Original_VAT As Decimal, ByVal Original_VATF As Decimal, ByVal Original_SalesTax As Decimal, ByVal Original_TransactionLevy As Decimal, ByVal Original_GSTRevCharge As Decimal,
                   ByVal Original_Uploaded As String, ByVal Original_OmgeoFlag As String,
                   ByVal Original_Inactive As Short, ByVal Original_OrderChannel As String, ByVal Original_qOrderBreachID As String, ByVal Original_qAlloBreachID As String,
                   ByVal Original_FXCurrency As String, ByVal Original_FXRate As Double, ByVal Original_FXNetProceed As Decimal, ByVal Original_ApprovedDate As Date, ByVal Original_ApprovedBy As String,
                   ByVal Original_DealerKeyInDate As Date, ByVal Original_DealerKeyInBy As String, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            ' Each String argument is checked for Nothing before it is stored. A Nothing throws
            ' ArgumentNullException naming the argument before the connection is touched, so no
            ' SQL runs. Slots assigned earlier in the same call keep their new values on the
            ' shared command until a later call overwrites them. An empty string is not rejected
            ' and is sent as is.
            If (qOrderID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qOrderID")
            Else
                ' CType on a value that is already a String is an identity conversion. Slot 0
                ' holds the new qOrderID, and slot 62 below holds Original_qOrderID.
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qOrderID, String)
            End If
            If (qStkTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStkTrnID")
            Else
                ' Slot 1. When the method is called through the shorter overload, this slot
                ' receives Original_qStkTrnID, so slot 1 equals slot 63 for those calls.
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qStkTrnID, String)
            End If
            If (OrderGrpID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderGrpID")
            Else
                ' Slot 2. Like slot 1, the shorter overload fills it from Original_OrderGrpID, so
                ' it matches slot 64.
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(OrderGrpID, String)
            End If
            If (qInstructionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInstructionID")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(qInstructionID, String)
            End If
            If (qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(qTrnCode, String)
            End If
            If (qManagerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qManagerCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(qManagerCode, String)
            End If
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                ' Slot 6. The shorter overload passes Original_qFundCode here, so slots 6 and 68
                ' carry the same text for those calls.
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(qFundCode, String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(qStockCode, String)
            End If
            If (SettCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SettCurrency, String)
            End If
            ' Decimal, Double, Date and Short arguments are value types, so they can never be
            ' Nothing and are assigned without a check. A VB caller passing Nothing gets the
            ' type's default instead, for example 0 for OrderQty. Quantities and amounts stay
            ' Decimal, so no binary rounding is added before they reach the parameter.
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(OrderQty, Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(OrderMV, Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(OrderCost, Decimal)
            ' Prices such as OrderPrice and WSPrice arrive as Double, unlike the Decimal amounts
            ' around them, and are stored without conversion.
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(OrderPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(WSPrice, Double)
            If (qIssuerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIssuerCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(qIssuerCode, String)
            End If
            If (qIssuerGrpCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIssuerGrpCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(qIssuerGrpCode, String)
            End If
            ' Slots 16 to 23 repeat the order-side pattern for the allocation and proceeds values:
            ' Decimal amounts, with AlloPrice as the one Double.
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(AlloQty, Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AlloMv, Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AlloCost, Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AlloPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(WSProfit, Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(WSSettledValue, Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(GrossProceed, Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(NetProceed, Decimal)
            ' The three dates carry no null check. A Nothing passed from VB becomes the default
            ' Date, midnight of 1 January of year 1, and is sent as that value, never as a
            ' database NULL.
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TradeDate, Date)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SettleDate, Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ValueDate, Date)
            ' CrossTrade, CDOrder and GTC are Short values stored as given. The method does not
            ' limit them to 0 or 1 or to any other range.
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CrossTrade, Short)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CDOrder, Short)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(GTC, Short)
            If (CustodianCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustodianCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CustodianCode, String)
            End If
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(qCPCode, String)
            End If
            If (MarriedDeal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MarriedDeal")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(MarriedDeal, String)
            End If
            ' Slot 33. MarriedBroRate and ExchgRateSF are Double, while the fee and tax amounts in
            ' slots 35 to 43 are Decimal.
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MarriedBroRate, Double)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ExchgRateSF, Double)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(BrokerageFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ClearingFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(StampDuty, Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(OtherFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(VAT, Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(VATF, Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SalesTax, Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TransactionLevy, Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(GSTRevCharge, Decimal)
            ' Uploaded and OmgeoFlag are strings, so they are null-checked, unlike the Short value
            ' Inactive stored in slot 46.
            If (Uploaded Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Uploaded")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Uploaded, String)
            End If
            If (OmgeoFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OmgeoFlag")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(OmgeoFlag, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Inactive, Short)
            ' ErrDesc, Remark and VWAP fill slots 47 to 49 and have no Original_ counterpart. That
            ' is why the Original_ list holds 59 values instead of 62; the Original_ block carries
            ' no prior value for these three.
            If (ErrDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ErrDesc")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ErrDesc, String)
            End If
            If (Remark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Remark")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Remark, String)
            End If
            If (VWAP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VWAP")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(VWAP, String)
            End If
            ' Slot 50 resumes the fields that do have an Original_ counterpart; OrderChannel pairs
            ' with slot 109.
            If (OrderChannel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderChannel")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(OrderChannel, String)
            End If
            If (qOrderBreachID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qOrderBreachID")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(qOrderBreachID, String)
            End If
            If (qAlloBreachID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAlloBreachID")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(qAlloBreachID, String)
            End If
            If (FXCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FXCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(FXCurrency, String)
            End If
            ' FXRate is a Double and FXNetProceed a Decimal, matching the split used for the other
            ' prices and amounts.
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(FXRate, Double)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(FXNetProceed, Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ApprovedDate, Date)
            If (ApprovedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ApprovedBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ApprovedBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(DealerKeyInDate, Date)
            If (DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(DealerKeyInBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(KeyInDate, Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                ' Slot 61 is the last new value. Counting from 0, that gives 62 new values before
                ' the Original_ block starts.
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(KeyInBy, String)
            End If
            ' The Original_ block starts at slot 62. For the first 47 fields, qOrderID through
            ' Inactive, the Original_ slot is the new slot plus 62: for example, qFundCode goes
            ' from 6 to 68 and Inactive from 46 to 108. After the three fields that have no
            ' Original_ counterpart, the offset drops to 59, so OrderChannel maps from 50 to 109
            ' and KeyInBy from 61 to 120. A change to either block must keep these offsets
            ' consistent with the command.
            If (Original_qOrderID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qOrderID")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_qOrderID, String)
            End If
            If (Original_qStkTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStkTrnID")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_qStkTrnID, String)
            End If
            If (Original_OrderGrpID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderGrpID")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_OrderGrpID, String)
            End If
            If (Original_qInstructionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qInstructionID")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_qInstructionID, String)
            End If
            If (Original_qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_qTrnCode, String)
            End If
            If (Original_qManagerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qManagerCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_qManagerCode, String)
            End If
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_qFundCode, String)
            End If
            If (Original_qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_qStockCode, String)
            End If
            If (Original_SettCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_SettCurrency, String)
            End If
            ' Original_ numeric and date values are assigned unchecked, the same way as their new
            ' counterparts in slots 9 to 13.
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_OrderQty, Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_OrderMV, Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_OrderCost, Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_OrderPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_WSPrice, Double)
            If (Original_qIssuerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIssuerCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_qIssuerCode, String)
            End If
            If (Original_qIssuerGrpCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIssuerGrpCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_qIssuerGrpCode, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_AlloQty, Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_AlloMv, Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_AlloCost, Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_AlloPrice, Double)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_WSProfit, Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_WSSettledValue, Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_GrossProceed, Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_NetProceed, Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_TradeDate, Date)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_SettleDate, Date)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_ValueDate, Date)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_CrossTrade, Short)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_CDOrder, Short)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_GTC, Short)
            If (Original_CustodianCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustodianCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_CustodianCode, String)
            End If
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_qCPCode, String)
            End If
            If (Original_MarriedDeal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MarriedDeal")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_MarriedDeal, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_MarriedBroRate, Double)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ExchgRateSF, Double)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_BrokerageFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_ClearingFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_StampDuty, Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_OtherFee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_VAT, Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_VATF, Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_SalesTax, Decimal)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_TransactionLevy, Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_GSTRevCharge, Decimal)
            If (Original_Uploaded Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Uploaded")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Uploaded, String)
            End If
            If (Original_OmgeoFlag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OmgeoFlag")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_OmgeoFlag, String)
            End If
            ' Slot 108 is 46 plus 62. The next slot, 109, skips ErrDesc, Remark and VWAP.
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Inactive, Short)
            If (Original_OrderChannel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderChannel")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_OrderChannel, String)
            End If
            If (Original_qOrderBreachID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qOrderBreachID")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_qOrderBreachID, String)
            End If
            If (Original_qAlloBreachID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAlloBreachID")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_qAlloBreachID, String)
            End If
            If (Original_FXCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FXCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_FXCurrency, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_FXRate, Double)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_FXNetProceed, Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_ApprovedDate, Date)
            If (Original_ApprovedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ApprovedBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_ApprovedBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_DealerKeyInDate, Date)
            If (Original_DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DealerKeyInBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_KeyInDate, Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                ' Slot 120 is the last. Parameters(120) must exist, so the command must hold at
                ' least 121 parameters or this line throws.
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_KeyInBy, String)
            End If
            ' The state is captured before opening so the Finally block below can tell a
            ' connection this method opened from one the caller had already opened.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the And isolates the Open bit. Any state
            ' without that bit, such as Closed, leads to Open() being called.
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                ' ExecuteNonQuery returns the number of rows the statement affected. A database
                ' error is raised here, and the Finally still runs, so the connection is returned
                ' to its previous state before the exception leaves the method.
                returnValue = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Finally
                ' Closes only when the connection was Closed on entry. A connection the caller
                ' opened stays open for its later commands, while one opened here does not stay
                ' open after returning or throwing.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
            ' The affected-row count goes back unchanged; the method does not compare it with any
            ' expected value.
            Return returnValue
        End Function

        ''' <summary>
        ''' Shorter Update for callers that do not supply new qStkTrnID, OrderGrpID and qFundCode
        ''' values. It forwards to the full overload, substituting Original_qStkTrnID,
        ''' Original_OrderGrpID and Original_qFundCode for those three new values, so the written
        ''' values equal the prior ones. It takes 118 parameters against 121 in the full version,
        ''' which keeps the two overloads apart by count. All null checks, the connection handling
        ''' and the return value come from the full overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
        Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
        Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal qOrderID As String,
                   ByVal qInstructionID As String, ByVal qTrnCode As String, ByVal qManagerCode As String,
                   ByVal qStockCode As String, ByVal SettCurrency As String, ByVal OrderQty As Decimal, ByVal OrderMV As Decimal, ByVal OrderCost As Decimal, ByVal OrderPrice As Double,
                   ByVal WSPrice As Double, ByVal qIssuerCode As String, ByVal qIssuerGrpCode As String, ByVal AlloQty As Decimal,
                   ByVal AlloMv As Decimal, ByVal AlloCost As Decimal, ByVal AlloPrice As Double, ByVal WSProfit As Decimal,
                   ByVal WSSettledValue As Decimal, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal TradeDate As Date,
                   ByVal SettleDate As Date, ByVal ValueDate As Date, ByVal CrossTrade As Short, ByVal CDOrder As Short, ByVal GTC As Short,
                   ByVal CustodianCode As String, ByVal qCPCode As String, ByVal MarriedDeal As String, ByVal MarriedBroRate As Double,
                   ByVal ExchgRateSF As Double, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal,
                   ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal,
                   ByVal GSTRevCharge As Decimal, ByVal Uploaded As String, ByVal OmgeoFlag As String, ByVal Inactive As Short, ByVal ErrDesc As String,
                   ByVal Remark As String, ByVal VWAP As String, ByVal OrderChannel As String, ByVal qOrderBreachID As String, ByVal qAlloBreachID As String,
                   ByVal FXCurrency As String, ByVal FXRate As Double, ByVal FXNetProceed As Decimal, ByVal ApprovedDate As Date, ByVal ApprovedBy As String,
                   ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String,
                   ByVal Original_qOrderID As String, ByVal Original_qStkTrnID As String, ByVal Original_OrderGrpID As String, ByVal Original_qInstructionID As String,
                   ByVal Original_qTrnCode As String, ByVal Original_qManagerCode As String, ByVal Original_qFundCode As String, ByVal Original_qStockCode As String,
                   ByVal Original_SettCurrency As String, ByVal Original_OrderQty As Decimal, ByVal Original_OrderMV As Decimal, ByVal Original_OrderCost As Decimal, ByVal Original_OrderPrice As Double,
                   ByVal Original_WSPrice As Double, ByVal Original_qIssuerCode As String, ByVal Original_qIssuerGrpCode As String, ByVal Original_AlloQty As Decimal,
                   ByVal Original_AlloMv As Decimal, ByVal Original_AlloCost As Decimal, ByVal Original_AlloPrice As Double,
                   ByVal Original_WSProfit As Decimal, ByVal Original_WSSettledValue As Decimal,
                   ByVal Original_GrossProceed As Decimal, ByVal Original_NetProceed As Decimal, ByVal Original_TradeDate As Date,
                   ByVal Original_SettleDate As Date, ByVal Original_ValueDate As Date, ByVal Original_CrossTrade As Short, ByVal Original_CDOrder As Short, ByVal Original_GTC As Short,
                   ByVal Original_CustodianCode As String, ByVal Original_qCPCode As String, ByVal Original_MarriedDeal As String, ByVal Original_MarriedBroRate As Double,
                   ByVal Original_ExchgRateSF As Double, ByVal Original_BrokerageFee As Decimal, ByVal Original_ClearingFee As Decimal, ByVal Original_StampDuty As Decimal, ByVal Original_OtherFee As Decimal,
                   ByVal Original_VAT As Decimal, ByVal Original_VATF As Decimal, ByVal Original_SalesTax As Decimal, ByVal Original_TransactionLevy As Decimal, ByVal Original_GSTRevCharge As Decimal,
                   ByVal Original_Uploaded As String, ByVal Original_OmgeoFlag As String,
                   ByVal Original_Inactive As Short, ByVal Original_OrderChannel As String, ByVal Original_qOrderBreachID As String, ByVal Original_qAlloBreachID As String,
                   ByVal Original_FXCurrency As String, ByVal Original_FXRate As Double, ByVal Original_FXNetProceed As Decimal, ByVal Original_ApprovedDate As Date, ByVal Original_ApprovedBy As String,
                   ByVal Original_DealerKeyInDate As Date, ByVal Original_DealerKeyInBy As String, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer

            ' Argument order here must follow the full overload's parameter list exactly. The
            ' three substituted Original_ values sit at positions 1, 2 and 6, and every other
            ' argument is passed straight through. A Nothing in any of the three substitutes
            ' throws under the new argument's name first; for example, a Nothing
            ' Original_qStkTrnID is reported as qStkTrnID, because slot 1 is checked before slot
            ' 63.
            Return Update(qOrderID, Original_qStkTrnID, Original_OrderGrpID, qInstructionID, qTrnCode, qManagerCode, Original_qFundCode, qStockCode, SettCurrency, OrderQty, OrderMV, OrderCost, OrderPrice,
                 WSPrice, qIssuerCode, qIssuerGrpCode, AlloQty, AlloMv, AlloCost, AlloPrice, WSProfit, WSSettledValue, GrossProceed, NetProceed, TradeDate, SettleDate, ValueDate,
                 CrossTrade, CDOrder, GTC, CustodianCode, qCPCode, MarriedDeal, MarriedBroRate, ExchgRateSF, BrokerageFee,
                 ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, Uploaded, OmgeoFlag,
                 Inactive, ErrDesc, Remark, VWAP, OrderChannel, qOrderBreachID, qAlloBreachID, FXCurrency, FXRate, FXNetProceed, ApprovedDate, ApprovedBy, DealerKeyInDate, DealerKeyInBy,
                 KeyInDate, KeyInBy, Original_qOrderID, Original_qStkTrnID, Original_OrderGrpID, Original_qInstructionID, Original_qTrnCode, Original_qManagerCode, Original_qFundCode,
                 Original_qStockCode, Original_SettCurrency, Original_OrderQty, Original_OrderMV, Original_OrderCost, Original_OrderPrice,
                 Original_WSPrice, Original_qIssuerCode, Original_qIssuerGrpCode, Original_AlloQty, Original_AlloMv, Original_AlloCost, Original_AlloPrice,
                 Original_WSProfit, Original_WSSettledValue, Original_GrossProceed, Original_NetProceed, Original_TradeDate, Original_SettleDate, Original_ValueDate,
                 Original_CrossTrade, Original_CDOrder, Original_GTC, Original_CustodianCode, Original_qCPCode, Original_MarriedDeal,
                 Original_MarriedBroRate, Original_ExchgRateSF, Original_BrokerageFee, Original_ClearingFee, Original_StampDuty, Original_OtherFee, Original_VAT,
                 Original_VATF, Original_SalesTax, Original_TransactionLevy, Original_GSTRevCharge, Original_Uploaded,
                 Original_OmgeoFlag, Original_Inactive, Original_OrderChannel, Original_qOrderBreachID, Original_qAlloBreachID, Original_FXCurrency, Original_FXRate, Original_FXNetProceed, Original_ApprovedDate, Original_ApprovedBy, Original_DealerKeyInDate, Original_DealerKeyInBy, Original_KeyInDate, Original_KeyInBy)
        End Function

        ''' <summary>
        ''' Runs the query in CommandCollection(1) with one FundCode argument and returns its scalar
        ''' as a nullable Integer. A result with no value gives an empty Nullable, so callers must
        ''' check HasValue rather than assume 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
        Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function CountRebalanceOrder(ByVal FundCode As String) As Global.System.Nullable(Of Integer)
            ' The command object is shared across calls, so its parameter 0 keeps the last
            ' FundCode until the next call sets it.
            Dim command As SqlCommand = Me.CommandCollection(1)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                command.Parameters(0).Value = CType(FundCode, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' The connection is opened here only when its Open bit is clear, using the same
                ' rule as in Update.
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' ExecuteScalar returns the first column of the first row, or Nothing when the
                ' query returns no rows. A SQL NULL in that cell comes back as DBNull.
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' Both Nothing and DBNull become an empty Nullable(Of Integer). For example, a query
            ' that returns no row yields HasValue False, not 0.
            If ((returnValue Is Nothing) OrElse (returnValue.GetType() Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                ' CType from Object uses VB conversion rules. A scalar that is already an Integer
                ' passes through, and other numeric types are converted, throwing an overflow
                ' exception if the value does not fit in 32 bits, such as a Long above 2147483647.
                Return New Global.System.Nullable(Of Integer)(CType(returnValue, Integer))
            End If
        End Function

        ''' <summary>
        ''' Same flow as CountRebalanceOrder, but with CommandCollection(2). No parameter is set
        ''' before executing, so the command runs with whatever parameters it already holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
        Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function CountStrategyOrder() As Global.System.Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(2)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' An empty Nullable again stands for no row or a NULL result, never for a count of 0.
            If ((returnValue Is Nothing) OrElse (returnValue.GetType() Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue, Integer))
            End If
        End Function

        ''' <summary>
        ''' Same flow as CountRebalanceOrder, using the query in CommandCollection(3). FundCode must
        ''' not be Nothing and goes into that command's parameter 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
        Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function CountWithdrawalOrder(ByVal FundCode As String) As Global.System.Nullable(Of Integer)
            Dim command As SqlCommand = Me.CommandCollection(3)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                command.Parameters(0).Value = CType(FundCode, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' Nothing or DBNull becomes an empty Nullable; any other scalar is converted to
            ' Integer as in the other counts.
            If ((returnValue Is Nothing) OrElse (returnValue.GetType() Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue, Integer))
            End If
        End Function

        ''' <summary>
        ''' Runs the statement in CommandCollection(4) with a single TradeDate value and returns the
        ''' row count ExecuteNonQuery reports. Unlike the Count methods, it returns a plain Integer,
        ''' so there is no empty case. The attribute marks it as a non-default Delete method for
        ''' data-binding tools.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
        Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
        System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, False)> _
        Public Overridable Function DeleteAllByTradeDate_TALDEZO(ByVal TradeDate As Date) As Integer
            Dim command As SqlCommand = Me.CommandCollection(4)
            ' TradeDate is a Date value type and cannot be Nothing, so no check comes before the
            ' assignment. The full value, including any time part, is passed to the command.
            command.Parameters(0).Value = CType(TradeDate, Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                ' Uses the same open-if-needed and close-if-it-was-Closed handling as the other
                ' methods, so an exception here still leaves the connection in its previous state.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' The count is returned as is; 0 means the statement changed no rows.
            Return returnValue
        End Function

    End Class
End Namespace
