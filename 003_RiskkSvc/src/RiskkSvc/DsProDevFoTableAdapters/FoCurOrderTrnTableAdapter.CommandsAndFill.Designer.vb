Namespace RiskkSvc.DsProDevFoTableAdapters
    
    Partial Public Class FoCurOrderTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(9) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT FoCurOrderTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     FoCurOrderTrn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT BuyCur, BuyRetailAmt, BuyWSAmt, CloseRefPrice, CurrencyPair, DEV_FaceValue" & _ 
                ", DEV_ForwardPointBank, DEV_ForwardPointClient, DEV_HedgeCurr, DEV_MaturityDate" & _ 
                ", DealerKeyInBy, DealerKeyInDate, Email_Status, ErrDesc, ExchgRateRetail, ExchgR" & _ 
                "ateWS, FixingDate, KeyInBy, KeyInDate, LastDonePrice, OrderBuyRetailAmt, OrderBu" & _ 
                "yWSAmt, OrderExchgRateRetail, OrderExchgRateWS, OrderKeyInBy, OrderKeyInDate, Or" & _ 
                "derSellRetailAmt, OrderSellWSAmt, RefPriceRetail, RefPriceWS, ReferenceNo, Remark" & _ 
                "s, SellCur, SellRetailAmt, SellWSAmt, SettleDate, SettledCurr, TradeDate, Treasur" & _ 
                "yDealer, Uploaded, ValCode, WSProfit, qCPCode, qCurTrnCloseID, qCurTrnID, qFundC" & _ 
                "ode, qGroupID, qInstructionID, qProductType, qRepresentativeID, qStockCode, qTrnC" & _ 
                "ode, vaHedgeTagKey FROM FoCurOrderTrn WHERE (qGroupID = @GrpID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrpID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qGroupID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT BuyCur, BuyRetailAmt, BuyWSAmt, CloseRefPrice, CurrencyPair, DEV_FaceValue" & _ 
                ", DEV_ForwardPointBank, DEV_ForwardPointClient, DEV_HedgeCurr, DEV_MaturityDate" & _ 
                ", DealerKeyInBy, DealerKeyInDate, Email_Status, ErrDesc, ExchgRateRetail, ExchgR" & _ 
                "ateWS, FixingDate, KeyInBy, KeyInDate, LastDonePrice, OrderBuyRetailAmt, OrderBu" & _ 
                "yWSAmt, OrderExchgRateRetail, OrderExchgRateWS, OrderKeyInBy, OrderKeyInDate, Or" & _ 
                "derSellRetailAmt, OrderSellWSAmt, RefPriceRetail, RefPriceWS, ReferenceNo, Remark" & _ 
                "s, SellCur, SellRetailAmt, SellWSAmt, SettleDate, SettledCurr, TradeDate, Treasur" & _ 
                "yDealer, Uploaded, ValCode, WSProfit, qCPCode, qCurTrnCloseID, qCurTrnID, qFundC" & _ 
                "ode, qGroupID, qInstructionID, qProductType, qRepresentativeID, qStockCode, qTrnC" & _ 
                "ode, vaHedgeTagKey FROM FoCurOrderTrn WHERE (qCurTrnID = @ID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qCurTrnID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT BuyCur, BuyRetailAmt, BuyWSAmt, CloseRefPrice, CurrencyPair, DEV_FaceValue" & _ 
                ", DEV_ForwardPointBank, DEV_ForwardPointClient, DEV_HedgeCurr, DEV_MaturityDate" & _ 
                ", DealerKeyInBy, DealerKeyInDate, Email_Status, ErrDesc, ExchgRateRetail, ExchgR" & _ 
                "ateWS, FixingDate, KeyInBy, KeyInDate, LastDonePrice, OrderBuyRetailAmt, OrderBu" & _ 
                "yWSAmt, OrderExchgRateRetail, OrderExchgRateWS, OrderKeyInBy, OrderKeyInDate, Or" & _ 
                "derSellRetailAmt, OrderSellWSAmt, RefPriceRetail, RefPriceWS, ReferenceNo, Remark" & _ 
                "s, SellCur, SellRetailAmt, SellWSAmt, SettleDate, SettledCurr, TradeDate, Treasur" & _ 
                "yDealer, Uploaded, ValCode, WSProfit, qCPCode, qCurTrnCloseID, qCurTrnID, qFundC" & _ 
                "ode, qGroupID, qInstructionID, qProductType, qRepresentativeID, qStockCode, qTrnC" & _ 
                "ode, vaHedgeTagKey FROM FoCurOrderTrn WHERE (qCurTrnID = @CurTrnID)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurTrnID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qCurTrnID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT FoCurOrderTrn.BuyCur, FoCurOrderTrn.BuyRetailAmt, FoCurOrderTrn.BuyWSAmt," & _ 
                " FoCurOrderTrn.CloseRefPrice, FoCurOrderTrn.CurrencyPair, FoCurOrderTrn.DEV_FaceV" & _ 
                "alue, FoCurOrderTrn.DEV_ForwardPointBank, FoCurOrderTrn.DEV_ForwardPointClient, " & _ 
                "FoCurOrderTrn.DEV_HedgeCurr, FoCurOrderTrn.DEV_MaturityDate, FoCurOrderTrn.Deale" & _ 
                "rKeyInBy, FoCurOrderTrn.DealerKeyInDate, FoCurOrderTrn.Email_Status, FoCurOrderTr" & _ 
                "n.ErrDesc, FoCurOrderTrn.ExchgRateRetail, FoCurOrderTrn.ExchgRateWS, FoCurOrderTr" & _ 
                "n.FixingDate, FoCurOrderTrn.KeyInBy, FoCurOrderTrn.KeyInDate, FoCurOrderTrn.LastD" & _ 
                "onePrice, FoCurOrderTrn.OrderBuyRetailAmt, FoCurOrderTrn.OrderBuyWSAmt, FoCurOrd" & _ 
                "erTrn.OrderExchgRateRetail, FoCurOrderTrn.OrderExchgRateWS, FoCurOrderTrn.OrderKe" & _ 
                "yInBy, FoCurOrderTrn.OrderKeyInDate, FoCurOrderTrn.OrderSellRetailAmt, FoCurOrder" & _ 
                "Trn.OrderSellWSAmt, FoCurOrderTrn.RefPriceRetail, FoCurOrderTrn.RefPriceWS, FoCur" & _ 
                "OrderTrn.ReferenceNo, FoCurOrderTrn.Remarks, FoCurOrderTrn.SellCur, FoCurOrderTrn" & _ 
                ".SellRetailAmt, FoCurOrderTrn.SellWSAmt, FoCurOrderTrn.SettleDate, FoCurOrderTrn." & _ 
                "SettledCurr, FoCurOrderTrn.TradeDate, FoCurOrderTrn.TreasuryDealer, FoCurOrderTrn" & _ 
                ".Uploaded, FoCurOrderTrn.ValCode, FoCurOrderTrn.WSProfit, FoCurOrderTrn.qCPCode," & _ 
                " FoCurOrderTrn.qCurTrnCloseID, FoCurOrderTrn.qCurTrnID, FoCurOrderTrn.qFundCode, " & _ 
                "FoCurOrderTrn.qGroupID, FoCurOrderTrn.qInstructionID, FoCurOrderTrn.qProductType," & _ 
                " FoCurOrderTrn.qRepresentativeID, FoCurOrderTrn.qStockCode, FoCurOrderTrn.qTrnCod" & _ 
                "e, FoCurOrderTrn.vaHedgeTagKey FROM FoCurOrderTrn INNER JOIN aaDORDAVIOFundSdf ON aaAA" & _ 
                "AFundSdf.qFundCode = FoCurOrderTrn.qFundCode WHERE (FoCurOrderTrn.TradeDate = @T" & _ 
                "radeDate) AND (FoCurOrderTrn.qFundCode LIKE @FundCode) AND (FoCurOrderTrn.Upload" & _ 
                "ed LIKE @Status) AND (FoCurOrderTrn.qProductType = @ProductType) AND (aaDORDAVIOFundS" & _ 
                "df.ShadowFlag = 0)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.[Char], 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Uploaded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT FoCurOrderTrn.BuyCur, FoCurOrderTrn.BuyRetailAmt, FoCurOrderTrn.BuyWSAmt," & _ 
                " FoCurOrderTrn.CloseRefPrice, FoCurOrderTrn.CurrencyPair, FoCurOrderTrn.DEV_FaceV" & _ 
                "alue, FoCurOrderTrn.DEV_ForwardPointBank, FoCurOrderTrn.DEV_ForwardPointClient, " & _ 
                "FoCurOrderTrn.DEV_HedgeCurr, FoCurOrderTrn.DEV_MaturityDate, FoCurOrderTrn.Deale" & _ 
                "rKeyInBy, FoCurOrderTrn.DealerKeyInDate, FoCurOrderTrn.Email_Status, FoCurOrderTr" & _ 
                "n.ErrDesc, FoCurOrderTrn.ExchgRateRetail, FoCurOrderTrn.ExchgRateWS, FoCurOrderTr" & _ 
                "n.FixingDate, FoCurOrderTrn.KeyInBy, FoCurOrderTrn.KeyInDate, FoCurOrderTrn.LastD" & _ 
                "onePrice, FoCurOrderTrn.OrderBuyRetailAmt, FoCurOrderTrn.OrderBuyWSAmt, FoCurOrd" & _ 
                "erTrn.OrderExchgRateRetail, FoCurOrderTrn.OrderExchgRateWS, FoCurOrderTrn.OrderKe" & _ 
                "yInBy, FoCurOrderTrn.OrderKeyInDate, FoCurOrderTrn.OrderSellRetailAmt, FoCurOrder" & _ 
                "Trn.OrderSellWSAmt, FoCurOrderTrn.RefPriceRetail, FoCurOrderTrn.RefPriceWS, FoCur" & _ 
                "OrderTrn.ReferenceNo, FoCurOrderTrn.Remarks, FoCurOrderTrn.SellCur, FoCurOrderTrn" & _ 
                ".SellRetailAmt, FoCurOrderTrn.SellWSAmt, FoCurOrderTrn.SettleDate, FoCurOrderTrn." & _ 
                "SettledCurr, FoCurOrderTrn.TradeDate, FoCurOrderTrn.TreasuryDealer, FoCurOrderTrn" & _ 
                ".Uploaded, FoCurOrderTrn.ValCode, FoCurOrderTrn.WSProfit, FoCurOrderTrn.qCPCode," & _ 
                " FoCurOrderTrn.qCurTrnCloseID, FoCurOrderTrn.qCurTrnID, FoCurOrderTrn.qFundCode, " & _ 
                "FoCurOrderTrn.qGroupID, FoCurOrderTrn.qInstructionID, FoCurOrderTrn.qProductType," & _ 
                " FoCurOrderTrn.qRepresentativeID, FoCurOrderTrn.qStockCode, FoCurOrderTrn.qTrnCod" & _ 
                "e, FoCurOrderTrn.vaHedgeTagKey FROM FoCurOrderTrn INNER JOIN aaDORDAVIOFundSdf ON aaAA" & _ 
                "AFundSdf.qFundCode = FoCurOrderTrn.qFundCode WHERE (FoCurOrderTrn.TradeDate = @T" & _ 
                "radeDate) AND (FoCurOrderTrn.qFundCode LIKE @FundCode) AND (FoCurOrderTrn.Upload" & _ 
                "ed LIKE @Status) AND (NOT (FoCurOrderTrn.Uploaded IN ('F', 'T'))) AND (FoCurOrder" & _ 
                "Trn.qProductType = @ProductType) AND (aaDORDAVIOFundSdf.ShadowFlag = 0)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.[Char], 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Uploaded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT FoCurOrderTrn.BuyCur, FoCurOrderTrn.BuyRetailAmt, FoCurOrderTrn.BuyWSAmt," & _ 
                " FoCurOrderTrn.CloseRefPrice, FoCurOrderTrn.CurrencyPair, FoCurOrderTrn.DEV_FaceV" & _ 
                "alue, FoCurOrderTrn.DEV_ForwardPointBank, FoCurOrderTrn.DEV_ForwardPointClient, " & _ 
                "FoCurOrderTrn.DEV_HedgeCurr, FoCurOrderTrn.DEV_MaturityDate, FoCurOrderTrn.Deale" & _ 
                "rKeyInBy, FoCurOrderTrn.DealerKeyInDate, FoCurOrderTrn.Email_Status, FoCurOrderTr" & _ 
                "n.ErrDesc, FoCurOrderTrn.ExchgRateRetail, FoCurOrderTrn.ExchgRateWS, FoCurOrderTr" & _ 
                "n.FixingDate, FoCurOrderTrn.KeyInBy, FoCurOrderTrn.KeyInDate, FoCurOrderTrn.LastD" & _ 
                "onePrice, FoCurOrderTrn.OrderBuyRetailAmt, FoCurOrderTrn.OrderBuyWSAmt, FoCurOrd" & _ 
                "erTrn.OrderExchgRateRetail, FoCurOrderTrn.OrderExchgRateWS, FoCurOrderTrn.OrderKe" & _ 
                "yInBy, FoCurOrderTrn.OrderKeyInDate, FoCurOrderTrn.OrderSellRetailAmt, FoCurOrder" & _ 
                "Trn.OrderSellWSAmt, FoCurOrderTrn.RefPriceRetail, FoCurOrderTrn.RefPriceWS, FoCur" & _ 
                "OrderTrn.ReferenceNo, FoCurOrderTrn.Remarks, FoCurOrderTrn.SellCur, FoCurOrderTrn" & _ 
                ".SellRetailAmt, FoCurOrderTrn.SellWSAmt, FoCurOrderTrn.SettleDate, FoCurOrderTrn." & _ 
                "SettledCurr, FoCurOrderTrn.TradeDate, FoCurOrderTrn.TreasuryDealer, FoCurOrderTrn" & _ 
                ".Uploaded, FoCurOrderTrn.ValCode, FoCurOrderTrn.WSProfit, FoCurOrderTrn.qCPCode," & _ 
                " FoCurOrderTrn.qCurTrnCloseID, FoCurOrderTrn.qCurTrnID, FoCurOrderTrn.qFundCode, " & _ 
                "FoCurOrderTrn.qGroupID, FoCurOrderTrn.qInstructionID, FoCurOrderTrn.qProductType," & _ 
                " FoCurOrderTrn.qRepresentativeID, FoCurOrderTrn.qStockCode, FoCurOrderTrn.qTrnCod" & _ 
                "e, FoCurOrderTrn.vaHedgeTagKey FROM FoCurOrderTrn INNER JOIN aaDORDAVIOFundSdf ON aaAA" & _ 
                "AFundSdf.qFundCode = FoCurOrderTrn.qFundCode WHERE (FoCurOrderTrn.TradeDate = @T" & _ 
                "radeDate) AND (FoCurOrderTrn.qFundCode LIKE @FundCode) AND (FoCurOrderTrn.Upload" & _ 
                "ed LIKE @Status) AND (FoCurOrderTrn.qProductType = @ProductType) AND (aaDORDAVIOFundS" & _ 
                "df.ShadowFlag = 0) AND (FoCurOrderTrn.qFundCode IN (SELECT qFundCode FROM dbo.fn" & _ 
                "_GetFundListByUser( @User ) AS Fund))"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.[Char], 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Uploaded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT FoCurOrderTrn.BuyCur, FoCurOrderTrn.BuyRetailAmt, FoCurOrderTrn.BuyWSAmt," & _ 
                " FoCurOrderTrn.CloseRefPrice, FoCurOrderTrn.CurrencyPair, FoCurOrderTrn.DEV_FaceV" & _ 
                "alue, FoCurOrderTrn.DEV_ForwardPointBank, FoCurOrderTrn.DEV_ForwardPointClient, " & _ 
                "FoCurOrderTrn.DEV_HedgeCurr, FoCurOrderTrn.DEV_MaturityDate, FoCurOrderTrn.Deale" & _ 
                "rKeyInBy, FoCurOrderTrn.DealerKeyInDate, FoCurOrderTrn.Email_Status, FoCurOrderTr" & _ 
                "n.ErrDesc, FoCurOrderTrn.ExchgRateRetail, FoCurOrderTrn.ExchgRateWS, FoCurOrderTr" & _ 
                "n.FixingDate, FoCurOrderTrn.KeyInBy, FoCurOrderTrn.KeyInDate, FoCurOrderTrn.LastD" & _ 
                "onePrice, FoCurOrderTrn.OrderBuyRetailAmt, FoCurOrderTrn.OrderBuyWSAmt, FoCurOrd" & _ 
                "erTrn.OrderExchgRateRetail, FoCurOrderTrn.OrderExchgRateWS, FoCurOrderTrn.OrderKe" & _ 
                "yInBy, FoCurOrderTrn.OrderKeyInDate, FoCurOrderTrn.OrderSellRetailAmt, FoCurOrder" & _ 
                "Trn.OrderSellWSAmt, FoCurOrderTrn.RefPriceRetail, FoCurOrderTrn.RefPriceWS, FoCur" & _ 
                "OrderTrn.ReferenceNo, FoCurOrderTrn.Remarks, FoCurOrderTrn.SellCur, FoCurOrderTrn" & _ 
                ".SellRetailAmt, FoCurOrderTrn.SellWSAmt, FoCurOrderTrn.SettleDate, FoCurOrderTrn." & _ 
                "SettledCurr, FoCurOrderTrn.TradeDate, FoCurOrderTrn.TreasuryDealer, FoCurOrderTrn" & _ 
                ".Uploaded, FoCurOrderTrn.ValCode, FoCurOrderTrn.WSProfit, FoCurOrderTrn.qCPCode," & _ 
                " FoCurOrderTrn.qCurTrnCloseID, FoCurOrderTrn.qCurTrnID, FoCurOrderTrn.qFundCode, " & _ 
                "FoCurOrderTrn.qGroupID, FoCurOrderTrn.qInstructionID, FoCurOrderTrn.qProductType," & _ 
                " FoCurOrderTrn.qRepresentativeID, FoCurOrderTrn.qStockCode, FoCurOrderTrn.qTrnCod" & _ 
                "e, FoCurOrderTrn.vaHedgeTagKey FROM FoCurOrderTrn INNER JOIN aaDORDAVIOFundSdf ON aaAA" & _ 
                "AFundSdf.qFundCode = FoCurOrderTrn.qFundCode WHERE (FoCurOrderTrn.TradeDate = @T" & _ 
                "radeDate) AND (FoCurOrderTrn.qFundCode LIKE @FundCode) AND (FoCurOrderTrn.Upload" & _ 
                "ed LIKE @Status) AND (NOT (FoCurOrderTrn.Uploaded IN ('F', 'T'))) AND (FoCurOrder" & _ 
                "Trn.qProductType = @ProductType) AND (aaDORDAVIOFundSdf.ShadowFlag = 0) AND (FoCurOrde" & _ 
                "rTrn.qFundCode IN (SELECT qFundCode FROM dbo.fn_GetFundListByUser( @User ) AS Fun" & _ 
                "d))"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.[Char], 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Uploaded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT FoCurOrderTrn.BuyCur, FoCurOrderTrn.BuyRetailAmt, FoCurOrderTrn.BuyWSAmt," & _ 
                " FoCurOrderTrn.CloseRefPrice, FoCurOrderTrn.CurrencyPair, FoCurOrderTrn.DEV_FaceV" & _ 
                "alue, FoCurOrderTrn.DEV_ForwardPointBank, FoCurOrderTrn.DEV_ForwardPointClient, " & _ 
                "FoCurOrderTrn.DEV_HedgeCurr, FoCurOrderTrn.DEV_MaturityDate, FoCurOrderTrn.Deale" & _ 
                "rKeyInBy, FoCurOrderTrn.DealerKeyInDate, FoCurOrderTrn.Email_Status, FoCurOrderTr" & _ 
                "n.ErrDesc, FoCurOrderTrn.ExchgRateRetail, FoCurOrderTrn.ExchgRateWS, FoCurOrderTr" & _ 
                "n.FixingDate, FoCurOrderTrn.KeyInBy, FoCurOrderTrn.KeyInDate, FoCurOrderTrn.LastD" & _ 
                "onePrice, FoCurOrderTrn.OrderBuyRetailAmt, FoCurOrderTrn.OrderBuyWSAmt, FoCurOrd" & _ 
                "erTrn.OrderExchgRateRetail, FoCurOrderTrn.OrderExchgRateWS, FoCurOrderTrn.OrderKe" & _ 
                "yInBy, FoCurOrderTrn.OrderKeyInDate, FoCurOrderTrn.OrderSellRetailAmt, FoCurOrder" & _ 
                "Trn.OrderSellWSAmt, FoCurOrderTrn.RefPriceRetail, FoCurOrderTrn.RefPriceWS, FoCur" & _ 
                "OrderTrn.ReferenceNo, FoCurOrderTrn.Remarks, FoCurOrderTrn.SellCur, FoCurOrderTrn" & _ 
                ".SellRetailAmt, FoCurOrderTrn.SellWSAmt, FoCurOrderTrn.SettleDate, FoCurOrderTrn." & _ 
                "SettledCurr, FoCurOrderTrn.TradeDate, FoCurOrderTrn.TreasuryDealer, FoCurOrderTrn" & _ 
                ".Uploaded, FoCurOrderTrn.ValCode, FoCurOrderTrn.WSProfit, FoCurOrderTrn.qCPCode," & _ 
                " FoCurOrderTrn.qCurTrnCloseID, FoCurOrderTrn.qCurTrnID, FoCurOrderTrn.qFundCode, " & _ 
                "FoCurOrderTrn.qGroupID, FoCurOrderTrn.qInstructionID, FoCurOrderTrn.qProductType," & _ 
                " FoCurOrderTrn.qRepresentativeID, FoCurOrderTrn.qStockCode, FoCurOrderTrn.qTrnCod" & _ 
                "e, FoCurOrderTrn.vaHedgeTagKey FROM FoCurOrderTrn INNER JOIN aaDORDAVIOFundSdf ON aaAA" & _ 
                "AFundSdf.qFundCode = FoCurOrderTrn.qFundCode WHERE (FoCurOrderTrn.qFundCode LIKE" & _ 
                " @FundCode) AND (FoCurOrderTrn.Uploaded IN ('F', 'T')) AND (FoCurOrderTrn.qProduc" & _ 
                "tType = @ProductType) AND (aaDORDAVIOFundSdf.ShadowFlag = 0)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "dbo.pFoCurOrderTrnSelect_UploadedNCloseCycle"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaUploaded", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iCycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.NVarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProDevFo.FoCurOrderTrnDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
