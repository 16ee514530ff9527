Namespace RiskkSvc.DsProGenBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionMstHstTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal TIncome As Decimal, ByVal TRealisedGain As Decimal, ByVal TRealisedGainFX As Decimal, ByVal TUnrealisedGainsStock As Decimal, ByVal TUnrealisedGainsExchg As Decimal, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal AmortYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterestSC As Decimal, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AccIntFx As Decimal, ByVal DrAccIntFx As String, ByVal CrAccIntFx As String, ByVal AmortAccreationSC As Decimal, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal AmortAccreFX As Decimal, ByVal DrAmortAccreFX As String, ByVal CrAmortAccreFX As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal ECLTest As Integer, ByVal ValMethod As String, ByVal WTHTax As Decimal, ByVal DrWTHTax As String, ByVal CrWTHTax As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal ValFlag As Integer, ByVal Duration As Double, ByVal MaturityProfit As Decimal, ByVal qInvType As String, ByVal BCC As String, ByVal CshMstAccruedValuation As Integer, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_qMasterFlag As Integer, ByVal Original_HistoryDate As Date, ByVal Original_qMasterID As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qMasterFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(HistoryDate,Date)
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qMasterID,String)
            End If
            If (qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProductType")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(qProductType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PurchaseDate,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MarketValueDate,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MaturityDate,Date)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(qFundCode,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(qStockCode,String)
            End If
            If (ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParcelID")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ParcelID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(UnitFaceValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CostSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CostFC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DevCostFC,Decimal)
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Status,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(BookValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(BookValue1Int,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MarketValueSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MarketValueFC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(RefMarketValueFC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(LastMarketValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ExchgRate,Double)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(UnrealisedGainsStock,Decimal)
            If (DRGainsStock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRGainsStock")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DRGainsStock,String)
            End If
            If (CRGainsStock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRGainsStock")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CRGainsStock,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(UnrealisedGainsExchg,Decimal)
            If (DRGainsExchg Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRGainsExchg")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DRGainsExchg,String)
            End If
            If (CRGainsExchg Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRGainsExchg")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CRGainsExchg,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TIncome,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(TRealisedGain,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(TRealisedGainFX,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TUnrealisedGainsStock,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(TUnrealisedGainsExchg,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ValGains,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CheckValReturn,Double)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Ratio,Double)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PriceCurr,Double)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PurchaseYTM,Double)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(AmortYTM,Double)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ValueYTM,Double)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(AccruedInterestSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(AccruedInterest,Decimal)
            If (DRAccruedInt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRAccruedInt")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DRAccruedInt,String)
            End If
            If (CRAccruedInt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRAccruedInt")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(CRAccruedInt,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(AccIntFx,Decimal)
            If (DrAccIntFx Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DrAccIntFx")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(DrAccIntFx,String)
            End If
            If (CrAccIntFx Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrAccIntFx")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(CrAccIntFx,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(AmortAccreationSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(AmortAccreation,Decimal)
            If (DRAmortAccre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRAmortAccre")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(DRAmortAccre,String)
            End If
            If (CRAmortAccre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRAmortAccre")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(CRAmortAccre,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(AmortAccreFX,Decimal)
            If (DrAmortAccreFX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DrAmortAccreFX")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DrAmortAccreFX,String)
            End If
            If (CrAmortAccreFX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrAmortAccreFX")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(CrAmortAccreFX,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Diminution,Decimal)
            If (DRDiminution Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRDiminution")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DRDiminution,String)
            End If
            If (CRDiminution Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRDiminution")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(CRDiminution,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ECLTest,Integer)
            If (ValMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ValMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ValMethod,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(WTHTax,Decimal)
            If (DrWTHTax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DrWTHTax")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DrWTHTax,String)
            End If
            If (CrWTHTax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrWTHTax")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(CrWTHTax,String)
            End If
            If (qBankAccNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qBankAccNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(qBankAccNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(qIntSector,Short)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(qRank,Double)
            If (Board Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Board")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Board,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(CloseCycle,Integer)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(LCD,Date)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(NCD,Date)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(BndCalc_c,Double)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(ExFaceValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(ExPreAcq,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(ExPreAcqSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PreAcqSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(TestValue,Decimal)
            If (vaHedgeTagKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaHedgeTagKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(vaHedgeTagKey,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(iMultiEvtFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(fPriceMultiple,Double)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(fRefPrice,Double)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(iDelta,Short)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(ValFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Duration,Double)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(MaturityProfit,Decimal)
            If (qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInvType")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(qInvType,String)
            End If
            If (BCC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BCC")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(BCC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(CshMstAccruedValuation,Integer)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_qMasterFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_HistoryDate,Date)
            If (Original_qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qMasterID")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_qMasterID,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal TIncome As Decimal, ByVal TRealisedGain As Decimal, ByVal TRealisedGainFX As Decimal, ByVal TUnrealisedGainsStock As Decimal, ByVal TUnrealisedGainsExchg As Decimal, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal AmortYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterestSC As Decimal, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AccIntFx As Decimal, ByVal DrAccIntFx As String, ByVal CrAccIntFx As String, ByVal AmortAccreationSC As Decimal, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal AmortAccreFX As Decimal, ByVal DrAmortAccreFX As String, ByVal CrAmortAccreFX As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal ECLTest As Integer, ByVal ValMethod As String, ByVal WTHTax As Decimal, ByVal DrWTHTax As String, ByVal CrWTHTax As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal ValFlag As Integer, ByVal Duration As Double, ByVal MaturityProfit As Decimal, ByVal qInvType As String, ByVal BCC As String, ByVal CshMstAccruedValuation As Integer, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_qMasterFlag As Integer, ByVal Original_HistoryDate As Date, ByVal Original_qMasterID As String) As Integer
            Return Me.Update(Original_qMasterFlag, Original_HistoryDate, Original_qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, AmortYTM, ValueYTM, AccruedInterestSC, AccruedInterest, DRAccruedInt, CRAccruedInt, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreationSC, AmortAccreation, DRAmortAccre, CRAmortAccre, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, Diminution, DRDiminution, CRDiminution, ECLTest, ValMethod, WTHTax, DrWTHTax, CrWTHTax, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, CshMstAccruedValuation, KeyInDate, KeyInBy, Original_qMasterFlag, Original_HistoryDate, Original_qMasterID)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function AdHocBusDay(ByVal dtLastDate As Global.System.Nullable(Of Date), ByVal dtHistoryDate As Global.System.Nullable(Of Date), ByVal vaUserID As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (dtLastDate.HasValue = true) Then
                command.Parameters(1).Value = CType(dtLastDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (dtHistoryDate.HasValue = true) Then
                command.Parameters(2).Value = CType(dtHistoryDate.Value,Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (vaUserID Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(vaUserID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function CopyMstHst(ByVal Cycle As Global.System.Nullable(Of Integer), ByVal dtFrBizDate As Global.System.Nullable(Of Date), ByVal dtToBizDate As Global.System.Nullable(Of Date), ByRef iRet As Global.System.Nullable(Of Integer), ByVal UserID As String, ByVal CompanyID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (Cycle.HasValue = true) Then
                command.Parameters(1).Value = CType(Cycle.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (dtFrBizDate.HasValue = true) Then
                command.Parameters(2).Value = CType(dtFrBizDate.Value,Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (dtToBizDate.HasValue = true) Then
                command.Parameters(3).Value = CType(dtToBizDate.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (iRet.HasValue = true) Then
                command.Parameters(4).Value = CType(iRet.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (UserID Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(UserID,String)
            End If
            If (CompanyID Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(CompanyID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(4).Value Is Nothing)  _
                        OrElse (command.Parameters(4).Value.GetType Is GetType(Global.System.DBNull))) Then
                iRet = New Global.System.Nullable(Of Integer)()
            Else
                iRet = New Global.System.Nullable(Of Integer)(CType(command.Parameters(4).Value,Integer))
            End If
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteByMasterFlagNHistoryDate(ByVal qMasterFlag As Integer, ByVal dtHistoryDate As Date) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(qMasterFlag,Integer)
            command.Parameters(1).Value = CType(dtHistoryDate,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteByMasterFlagNMasterID(ByVal qMasterFlag As Integer, ByVal sMasterID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(qMasterFlag,Integer)
            If (sMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sMasterID")
            Else
                command.Parameters(1).Value = CType(sMasterID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteByMasterID(ByVal MasterID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (MasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MasterID")
            Else
                command.Parameters(0).Value = CType(MasterID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteByMasterIDAndHistoryDate(ByVal dtBizDate As Date, ByVal MasterID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(dtBizDate,Date)
            If (MasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MasterID")
            Else
                command.Parameters(1).Value = CType(MasterID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteCshMstOnlyByMasterID(ByVal qMasterID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                command.Parameters(0).Value = CType(qMasterID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function DeleteForRollAsset(ByVal dtHistoryDate As Global.System.Nullable(Of Date), ByVal CompanyID As String, ByVal fund As String, ByVal Stock As String, ByVal ProductType As String, ByVal MasterID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
            If (dtHistoryDate.HasValue = true) Then
                command.Parameters(1).Value = CType(dtHistoryDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CompanyID Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CompanyID,String)
            End If
            If (fund Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(fund,String)
            End If
            If (Stock Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Stock,String)
            End If
            If (ProductType Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(ProductType,String)
            End If
            If (MasterID Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(MasterID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function DeleteForUnderlyingFundByDate(ByVal dtHistoryDate As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(9)
            If (dtHistoryDate.HasValue = true) Then
                command.Parameters(1).Value = CType(dtHistoryDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteZeroUFV() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(10)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
    End Class
    
End Namespace
