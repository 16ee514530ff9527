Namespace RiskkSvc.DsProGenBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionMstHstTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForECL(ByVal HistoryDate As Date, ByVal StockCode As String, ByVal BookValue As Integer) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(44)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(HistoryDate,Date)
            If (StockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StockCode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(BookValue,Integer)
            Dim dataTable As DsProGenBo.BoDORDAVIOPositionMstHstDataTable = New DsProGenBo.BoDORDAVIOPositionMstHstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetHoldingByFundCPPurchaseDateUFV(ByVal UFV As Decimal, ByVal TradeDate As Date, ByVal MaturityDate As Date, ByVal CPCode As String, ByVal FundCode As String, ByVal Rate As Double) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(45)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(UFV,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(TradeDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(MaturityDate,Date)
            If (CPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CPCode")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(CPCode,String)
            End If
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(FundCode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(5).Value = CType(Rate,Double)
            Dim dataTable As DsProGenBo.BoDORDAVIOPositionMstHstDataTable = New DsProGenBo.BoDORDAVIOPositionMstHstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProGenBo.BoDORDAVIOPositionMstHstDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProGenBo) As Integer
            Return Me.Adapter.Update(dataSet, "BoDORDAVIOPositionMstHst")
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
        Public Overloads Overridable Function Delete(ByVal Original_qMasterFlag As Integer, ByVal Original_HistoryDate As Date, ByVal Original_qMasterID As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qMasterFlag,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_HistoryDate,Date)
            If (Original_qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qMasterID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_qMasterID,String)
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
                    ByVal qMasterFlag As Integer,  _
                    ByVal HistoryDate As Date,  _
                    ByVal qMasterID As String,  _
                    ByVal qProductType As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal MarketValueDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal ParcelID As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal DevCostFC As Decimal,  _
                    ByVal Status As String,  _
                    ByVal BookValue As Decimal,  _
                    ByVal BookValue1Int As Decimal,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal RefMarketValueFC As Decimal,  _
                    ByVal LastMarketValue As Decimal,  _
                    ByVal ExchgRate As Double,  _
                    ByVal UnrealisedGainsStock As Decimal,  _
                    ByVal DRGainsStock As String,  _
                    ByVal CRGainsStock As String,  _
                    ByVal UnrealisedGainsExchg As Decimal,  _
                    ByVal DRGainsExchg As String,  _
                    ByVal CRGainsExchg As String,  _
                    ByVal TIncome As Decimal,  _
                    ByVal TRealisedGain As Decimal,  _
                    ByVal TRealisedGainFX As Decimal,  _
                    ByVal TUnrealisedGainsStock As Decimal,  _
                    ByVal TUnrealisedGainsExchg As Decimal,  _
                    ByVal ValGains As Decimal,  _
                    ByVal CheckValReturn As Double,  _
                    ByVal Ratio As Double,  _
                    ByVal PriceCurr As Double,  _
                    ByVal PurchaseYTM As Double,  _
                    ByVal AmortYTM As Double,  _
                    ByVal ValueYTM As Double,  _
                    ByVal AccruedInterestSC As Decimal,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal DRAccruedInt As String,  _
                    ByVal CRAccruedInt As String,  _
                    ByVal AccIntFx As Decimal,  _
                    ByVal DrAccIntFx As String,  _
                    ByVal CrAccIntFx As String,  _
                    ByVal AmortAccreationSC As Decimal,  _
                    ByVal AmortAccreation As Decimal,  _
                    ByVal DRAmortAccre As String,  _
                    ByVal CRAmortAccre As String,  _
                    ByVal AmortAccreFX As Decimal,  _
                    ByVal DrAmortAccreFX As String,  _
                    ByVal CrAmortAccreFX As String,  _
                    ByVal Diminution As Decimal,  _
                    ByVal DRDiminution As String,  _
                    ByVal CRDiminution As String,  _
                    ByVal ECLTest As Integer,  _
                    ByVal ValMethod As String,  _
                    ByVal WTHTax As Decimal,  _
                    ByVal DrWTHTax As String,  _
                    ByVal CrWTHTax As String,  _
                    ByVal qBankAccNo As String,  _
                    ByVal qIntSector As Short,  _
                    ByVal qRank As Double,  _
                    ByVal Board As String,  _
                    ByVal CloseCycle As Integer,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal BndCalc_c As Double,  _
                    ByVal ExFaceValue As Decimal,  _
                    ByVal ExPreAcq As Decimal,  _
                    ByVal ExPreAcqSC As Decimal,  _
                    ByVal PreAcqSC As Decimal,  _
                    ByVal TestValue As Decimal,  _
                    ByVal vaHedgeTagKey As String,  _
                    ByVal iMultiEvtFlag As Integer,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal fRefPrice As Double,  _
                    ByVal iDelta As Short,  _
                    ByVal ValFlag As Integer,  _
                    ByVal Duration As Double,  _
                    ByVal MaturityProfit As Decimal,  _
                    ByVal qInvType As String,  _
                    ByVal BCC As String,  _
                    ByVal CshMstAccruedValuation As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(qMasterFlag,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(HistoryDate,Date)
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(qMasterID,String)
            End If
            If (qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProductType")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(qProductType,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(PurchaseDate,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(MarketValueDate,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(MaturityDate,Date)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(qFundCode,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(qStockCode,String)
            End If
            If (ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParcelID")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ParcelID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(UnitFaceValue,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CostSC,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(CostFC,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(DevCostFC,Decimal)
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Status,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(BookValue,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(BookValue1Int,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(MarketValueSC,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(MarketValueFC,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(RefMarketValueFC,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(LastMarketValue,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(ExchgRate,Double)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(UnrealisedGainsStock,Decimal)
            If (DRGainsStock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRGainsStock")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DRGainsStock,String)
            End If
            If (CRGainsStock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRGainsStock")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CRGainsStock,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(UnrealisedGainsExchg,Decimal)
            If (DRGainsExchg Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRGainsExchg")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DRGainsExchg,String)
            End If
            If (CRGainsExchg Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRGainsExchg")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CRGainsExchg,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(TIncome,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(TRealisedGain,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(TRealisedGainFX,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(TUnrealisedGainsStock,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(TUnrealisedGainsExchg,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(ValGains,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(CheckValReturn,Double)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Ratio,Double)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(PriceCurr,Double)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(PurchaseYTM,Double)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(AmortYTM,Double)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(ValueYTM,Double)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(AccruedInterestSC,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(AccruedInterest,Decimal)
            If (DRAccruedInt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRAccruedInt")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DRAccruedInt,String)
            End If
            If (CRAccruedInt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRAccruedInt")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CRAccruedInt,String)
            End If
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(AccIntFx,Decimal)
            If (DrAccIntFx Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DrAccIntFx")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DrAccIntFx,String)
            End If
            If (CrAccIntFx Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrAccIntFx")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(CrAccIntFx,String)
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(AmortAccreationSC,Decimal)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(AmortAccreation,Decimal)
            If (DRAmortAccre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRAmortAccre")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DRAmortAccre,String)
            End If
            If (CRAmortAccre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRAmortAccre")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(CRAmortAccre,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(AmortAccreFX,Decimal)
            If (DrAmortAccreFX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DrAmortAccreFX")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DrAmortAccreFX,String)
            End If
            If (CrAmortAccreFX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrAmortAccreFX")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CrAmortAccreFX,String)
            End If
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Diminution,Decimal)
            If (DRDiminution Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DRDiminution")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DRDiminution,String)
            End If
            If (CRDiminution Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CRDiminution")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(CRDiminution,String)
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(ECLTest,Integer)
            If (ValMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ValMethod")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ValMethod,String)
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(WTHTax,Decimal)
            If (DrWTHTax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DrWTHTax")
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DrWTHTax,String)
            End If
            If (CrWTHTax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrWTHTax")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(CrWTHTax,String)
            End If
            If (qBankAccNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qBankAccNo")
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(qBankAccNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(qIntSector,Short)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(qRank,Double)
            If (Board Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Board")
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Board,String)
            End If
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(CloseCycle,Integer)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(LCD,Date)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(NCD,Date)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(BndCalc_c,Double)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(ExFaceValue,Decimal)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(ExPreAcq,Decimal)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(ExPreAcqSC,Decimal)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(PreAcqSC,Decimal)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(TestValue,Decimal)
            If (vaHedgeTagKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaHedgeTagKey")
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(vaHedgeTagKey,String)
            End If
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(iMultiEvtFlag,Integer)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(fPriceMultiple,Double)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(fRefPrice,Double)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(iDelta,Short)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(ValFlag,Integer)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Duration,Double)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(MaturityProfit,Decimal)
            If (qInvType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qInvType")
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(qInvType,String)
            End If
            If (BCC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BCC")
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(BCC,String)
            End If
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(CshMstAccruedValuation,Integer)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(KeyInBy,String)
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
