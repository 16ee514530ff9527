Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProDevFoTableAdapters
    
    Partial Public Class FoCurOrderTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByCurGrpID(ByVal GrpID As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (GrpID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GrpID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(GrpID,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByCurOrdID(ByVal ID As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByCurTrnID(ByVal CurTrnID As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (CurTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CurTrnID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CurTrnID,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByFundNTradeDate(ByVal TradeDate As Date, ByVal FundCode As String, ByVal Status As String, ByVal ProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TradeDate,Date)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Status,String)
            End If
            If (ProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductType")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ProductType,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByFundNTradeDateForOrder(ByVal TradeDate As Date, ByVal FundCode As String, ByVal Status As String, ByVal ProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TradeDate,Date)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Status,String)
            End If
            If (ProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductType")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ProductType,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByFundNTradeDateNUserID(ByVal TradeDate As Date, ByVal FundCode As String, ByVal Status As String, ByVal ProductType As String, ByVal User As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TradeDate,Date)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Status,String)
            End If
            If (ProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductType")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ProductType,String)
            End If
            If (User Is Nothing) Then
                Throw New Global.System.ArgumentNullException("User")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(User,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByFundNTradeDateNUserIDForOrder(ByVal TradeDate As Date, ByVal FundCode As String, ByVal Status As String, ByVal ProductType As String, ByVal User As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TradeDate,Date)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Status,String)
            End If
            If (ProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductType")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ProductType,String)
            End If
            If (User Is Nothing) Then
                Throw New Global.System.ArgumentNullException("User")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(User,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByFundUploadedFT(ByVal FundCode As String, ByVal ProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundCode,String)
            End If
            If (ProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductType")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ProductType,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByUploadedNCloseCycle(ByVal vaUploaded As String, ByVal iCycle As Global.System.Nullable(Of Integer), ByVal CompanyID As String, ByVal ProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (vaUploaded Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(vaUploaded,String)
            End If
            If (iCycle.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(iCycle.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CompanyID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(CompanyID,String)
            End If
            If (ProductType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(ProductType,String)
            End If
            Dim dataTable As DsProDevFo.FoCurOrderTrnDataTable = New DsProDevFo.FoCurOrderTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As DsProDevFo.FoCurOrderTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As DsProDevFo) As Integer
            Return Me.Adapter.Update(dataSet, "FoCurOrderTrn")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_qCurTrnID As String, ByVal Original_qCurTrnCloseID As String, ByVal Original_qGroupID As String, ByVal Original_qInstructionID As String, ByVal Original_qTrnCode As String, ByVal Original_qFundCode As String, ByVal Original_qProductType As String, ByVal Original_TradeDate As Date, ByVal Original_SettleDate As Date, ByVal Original_FixingDate As Date, ByVal Original_DEV_MaturityDate As Global.System.Nullable(Of Date), ByVal Original_CurrencyPair As String, ByVal Original_BuyCur As String, ByVal Original_SellCur As String, ByVal Original_DEV_HedgeCurr As String, ByVal Original_SettledCurr As String, ByVal Original_DEV_FaceValue As Global.System.Nullable(Of Decimal), ByVal Original_BuyWSAmt As Global.System.Nullable(Of Decimal), ByVal Original_BuyRetailAmt As Global.System.Nullable(Of Decimal), ByVal Original_SellWSAmt As Global.System.Nullable(Of Decimal), ByVal Original_SellRetailAmt As Global.System.Nullable(Of Decimal), ByVal Original_ExchgRateWS As Double, ByVal Original_ExchgRateRetail As Double, ByVal Original_OrderBuyWSAmt As Global.System.Nullable(Of Decimal), ByVal Original_OrderBuyRetailAmt As Global.System.Nullable(Of Decimal), ByVal Original_OrderSellWSAmt As Global.System.Nullable(Of Decimal), ByVal Original_OrderSellRetailAmt As Global.System.Nullable(Of Decimal), ByVal Original_OrderExchgRateWS As Global.System.Nullable(Of Double), ByVal Original_OrderExchgRateRetail As Global.System.Nullable(Of Double), ByVal Original_DEV_ForwardPointBank As Global.System.Nullable(Of Double), ByVal Original_DEV_ForwardPointClient As Global.System.Nullable(Of Double), ByVal Original_RefPriceWS As Double, ByVal Original_RefPriceRetail As Double, ByVal Original_CloseRefPrice As Double, ByVal Original_WSProfit As Decimal, ByVal Original_LastDonePrice As Decimal, ByVal Original_qCPCode As String, ByVal Original_qStockCode As String, ByVal Original_Uploaded As String, ByVal Original_qRepresentativeID As String, ByVal Original_TreasuryDealer As String, ByVal Original_Email_Status As String, ByVal Original_vaHedgeTagKey As String, ByVal Original_ValCode As String, ByVal Original_ReferenceNo As String, ByVal Original_OrderKeyInDate As Date, ByVal Original_OrderKeyInBy As String, ByVal Original_DealerKeyInDate As Date, ByVal Original_DealerKeyInBy As String, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            If (Original_qCurTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCurTrnID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qCurTrnID,String)
            End If
            If (Original_qCurTrnCloseID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCurTrnCloseID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qCurTrnCloseID,String)
            End If
            If (Original_qGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qGroupID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_qGroupID,String)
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
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_qFundCode,String)
            End If
            If (Original_qProductType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qProductType")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_qProductType,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_TradeDate,Date)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SettleDate,Date)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_FixingDate,Date)
            If (Original_DEV_MaturityDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_DEV_MaturityDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_CurrencyPair Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CurrencyPair")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CurrencyPair,String)
            End If
            If (Original_BuyCur Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_BuyCur,String)
            End If
            If (Original_SellCur Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_SellCur,String)
            End If
            If (Original_DEV_HedgeCurr Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_DEV_HedgeCurr,String)
            End If
            If (Original_SettledCurr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettledCurr")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_SettledCurr,String)
            End If
            If (Original_DEV_FaceValue.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_DEV_FaceValue.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_BuyWSAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_BuyWSAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_BuyRetailAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_BuyRetailAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_SellWSAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_SellWSAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_SellRetailAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_SellRetailAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_ExchgRateWS,Double)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_ExchgRateRetail,Double)
            If (Original_OrderBuyWSAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_OrderBuyWSAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderBuyRetailAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_OrderBuyRetailAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderSellWSAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_OrderSellWSAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderSellRetailAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_OrderSellRetailAmt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderExchgRateWS.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_OrderExchgRateWS.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderExchgRateRetail.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_OrderExchgRateRetail.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_DEV_ForwardPointBank.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_DEV_ForwardPointBank.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_DEV_ForwardPointClient.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_DEV_ForwardPointClient.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_RefPriceWS,Double)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_RefPriceRetail,Double)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_CloseRefPrice,Double)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_WSProfit,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_LastDonePrice,Decimal)
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_qCPCode,String)
            End If
            If (Original_qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStockCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_qStockCode,String)
            End If
            If (Original_Uploaded Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Uploaded")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Uploaded,String)
            End If
            If (Original_qRepresentativeID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qRepresentativeID")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_qRepresentativeID,String)
            End If
            If (Original_TreasuryDealer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TreasuryDealer")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_TreasuryDealer,String)
            End If
            If (Original_Email_Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Status")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Email_Status,String)
            End If
            If (Original_vaHedgeTagKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_vaHedgeTagKey")
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_vaHedgeTagKey,String)
            End If
            If (Original_ValCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ValCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_ValCode,String)
            End If
            If (Original_ReferenceNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ReferenceNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_ReferenceNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_OrderKeyInDate,Date)
            If (Original_OrderKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderKeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_OrderKeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_DealerKeyInDate,Date)
            If (Original_DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerKeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_DealerKeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_KeyInBy,String)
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
