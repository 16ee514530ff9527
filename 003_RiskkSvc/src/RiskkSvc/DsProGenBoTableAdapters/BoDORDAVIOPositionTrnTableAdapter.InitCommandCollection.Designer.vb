Namespace RiskkSvc.DsProGenBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(63) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        BoDORDAVIOPositionTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionT"& _ 
                "rn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(1).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectTotTranProceed"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(2).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectTotNetProceedSCMtm"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GlobalID", Global.System.Data.SqlDbType.[Char], 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(3).CommandText = "dbo.pBoDORDAVIOPositionTrnListCashbyFundByDate"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GlobalID", Global.System.Data.SqlDbType.VarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtTradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(4).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qMasterID = @MasterID) AND (qFundCode = @Fund"& _ 
                "Code) AND (qStockCode = @StockCode) AND (qTrnCode IN ('RP', 'FP'))"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(5).CommandText = "SELECT mt.* FROM BoDORDAVIOPositionTrn AS mt INNER JOIN BoDORDAVIOPositionTrn AS trn ON mt.q"& _ 
                "MasterID = trn.qEventTrxID AND trn.qTrnCode = 'RP' WHERE (mt.qCPCode = @CPCode) A"& _ 
                "ND (mt.qFundCode = @FundCode) AND (trn.TradeDate = @TradeDate) AND (mt.MaturityDa"& _ 
                "te = @MaturityDate) AND (mt.qTrnCode IN ('RM', 'FM')) AND (ABS(mt.UnitFaceValue)"& _ 
                " = ABS(@UFV)) AND (mt.TranYTM = @InterestRate) AND (mt.SettCurrency = @Currency) "& _ 
                "AND (mt.ReversalFlag = 0)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaturityDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MaturityDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFV", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InterestRate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TranYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Currency", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "SettCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(6).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qMasterID = @qMasterID) AND (qTrnCode IN ('R"& _ 
                "M', 'FM'))"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(7).CommandText = "SELECT *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     BoDORDAVIOPositionTrn AS A"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFundCode LIK"& _ 
                "E @FundCode) AND (AccDate >= @dtStartDate) AND (AccDate <= @dtEndDate)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(8).CommandText = "SELECT Trn.* FROM BoDORDAVIOPositionTrn AS Trn LEFT OUTER JOIN aaDORDAVIOSecuritySdf AS Sec "& _ 
                "ON Trn.qStockCode = Sec.qStockCode WHERE (Sec.qAssetClass = @AssetClass) AND (Tr"& _ 
                "n.qTrnCode = @TrnCode) AND (Trn.AccDate >= @AccDate) AND (Trn.qFundCode LIKE @Fu"& _ 
                "nd) AND (Trn.qStockCode LIKE @Stock) AND (Trn.ReversalFlag = 0)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AssetClass", Global.System.Data.SqlDbType.NVarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "qAssetClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.[Char], 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fund", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(9).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qBankAccNo = @BankAccNo)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankAccNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qBankAccNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(10).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectByCloseCycleEvtDeclareID"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseCycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EvtDeclareID", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(11).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qEventTrxID = @TranID)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(12).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qFundCode = @FundCode) AND (qStockCode = @St"& _ 
                "ockCode) AND (qCPCode = @CPCode) AND (TradeDate >= @TradeDate) AND (qTrnCode = @T"& _ 
                "rnCode) AND (ReversalFlag = 0) AND (ContraTrade = 0)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.[Char], 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(13).CommandText = "SELECT BoDORDAVIOPositionTrn.* FROM BoDORDAVIOPositionTrn INNER JOIN dbo.fn_GetFundListByCom"& _ 
                "pany(@CompanyID) AS Fund ON BoDORDAVIOPositionTrn.qFundCode = Fund.qFundCode WHERE (Bo"& _ 
                "DORDAVIOPositionTrn.qFundCode LIKE @FundCode) AND (BoDORDAVIOPositionTrn.qStockCode LIKE @S"& _ 
                "tockCode) AND (BoDORDAVIOPositionTrn.AccDate = @AccDate) AND (BoDORDAVIOPositionTrn.qTrnCod"& _ 
                "e IN (SELECT Item FROM dbo.fn_GetListArray(@TrnCode) AS fn_GetListArray_1)) AND ("& _ 
                "BoDORDAVIOPositionTrn.qProductType = @ProdType) AND (Fund.ShadowFlag = 0) AND (BoDORDAVIOPo"& _ 
                "sitionTrn.ReversalFlag <> 1) ORDER BY BoDORDAVIOPositionTrn.AccDate, BoDORDAVIOPositionTrn"& _ 
                ".qEventTrxID"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(14).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectbyFundNStockNAccDTNProdType"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(15).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectbyFundNStockNAccDTNProdType_SBL"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(16).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectbyFundNStockNTradeDTNMasterIDNBndProcess"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(17).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qFundCode LIKE @Fund) AND (qStockCode LIKE @"& _ 
                "Stock) AND (AccDate >= @Accdate) AND (qTrnCode = @TrnCode)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fund", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Accdate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.[Char], 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(18).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectBndTranByFundStockAccDateTrnCode"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(19).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectbyFundNStockNAccDTNProdTypeNMstID"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MstBuyID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(20).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qFundCode LIKE @Fund) AND (qStockCode LIKE @"& _ 
                "Stock) AND (AccDate >= @Accdate) AND (qTrnCode = @TrnCode) AND (ReversalFlag = 0)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fund", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Accdate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.[Char], 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(21).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (MasterBuyID = @MasterID) AND (AccDate = @dtA"& _ 
                "ccDate) AND (qFundCode = @FundCode) AND (qStockCode = @StockCode)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "MasterBuyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtAccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(22).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (MasterBuyID = @MasterID) AND (AccDate > @dtL"& _ 
                "stAccDate) AND (AccDate <= @dtAccDate) AND (qFundCode = @FundCode) AND (qStockCod"& _ 
                "e = @StockCode)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "MasterBuyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtLstAccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtAccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(23).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qMasterID = @MasterID) AND (qStockCode = @Sto"& _ 
                "ckCode) AND (qFundCode = @FundCode) AND (qProductType = @ProdType) AND (ReversalF"& _ 
                "lag = 0)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT        BoDORDAVIOPositionTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionT"& _ 
                "rn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WH"& _ 
                "ERE qFundCode LIKE @sFundCode AND qStockCode LIKE @sStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND TradeDate >= "& _ 
                "@dtTradeDate AND qProductType = @sProdType AND ReversalFlag = 0"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sFundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sStockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtTradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sProdType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(25).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qStockCode LIKE @StockCode) AND (qFundCode L"& _ 
                "IKE @FundCode) AND (ReversalFlag <> 1) AND (ValueDate = @MaturityDate) AND (qTrn"& _ 
                "Code IN (SELECT Item FROM dbo.fn_GetListArray(@TrnCode) AS fn_GetListArray_1)) AN"& _ 
                "D (qProductType = @ProductType) AND (qMasterID = @MasterID)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaturityDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(26).CommandText = "SELECT A.* FROM BoDORDAVIOPositionTrn AS A INNER JOIN dbo.fn_GetFundListByCompany(@Comp"& _ 
                "anyID) AS B ON A.qFundCode = B.qFundCode WHERE (A.qTrnCode IN (SELECT Item FROM "& _ 
                "dbo.fn_GetListArray(@TrnCode) AS fn_GetListArray_1)) AND (A.qFundCode LIKE @FundC"& _ 
                "ode) AND (A.qStockCode LIKE @StockCode) AND (A.TradeDate >= @StartDate) AND (A.Tr"& _ 
                "adeDate <= @EndDate) AND (A.qProductType = @ProductType) AND (A.ReversalFlag = 0)"& _ 
                " AND (A.ContractNote LIKE @LoanAccCode)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoanAccCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "ContractNote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(27).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectByMasterBuyIDAccDT"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MstBuyID", Global.System.Data.SqlDbType.NVarChar, 55, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(28).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (PayDate = @PayDate) AND (SettFlag = '0')"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(29).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn AS A WHERE (PayDate >= CAST((SELECT S_Value FROM _S"& _ 
                "etting WHERE (S_Name = 'RollCheckDate')) AS DATE)) AND (PayDate <= @dtPayDate) A"& _ 
                "ND (SettFlag = 0) AND (ReversalFlag = 0) AND (dbo.fn_IsCrossFundCloseDate(qFundC"& _ 
                "ode, PayDate, @dtPayDate, N'SETT', @vaCOID) = 0)"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtPayDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaCOID", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(30).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qFundCode = @FundCode) AND (qStockCode = @St"& _ 
                "ockCode) AND (qCPCode = @CPCode) AND (qTrnCode = 'SP') AND (TradeDate >= @Purchas"& _ 
                "eDate) AND (TradeDate <= @TradeDate) AND (ReversalFlag = 0) AND (ContraTrade = 0)"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(31).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qProductType = 'SBL') AND (ReversalFlag = 0)"& _ 
                " AND (MaturityDate >= @BoBizDate) AND (qStockCode LIKE @StockCode) AND (qFundCode"& _ 
                " LIKE @FundCode) AND (qTrnCode IN ('ZI', 'ZO')) AND (qEventTrxID NOT IN (SELECT P"& _ 
                "arcelID FROM BoDORDAVIOPositionTrn AS BoDORDAVIOPositionTrn_1 WHERE (qTrnCode = 'ZM') AND ("& _ 
                "qProductType = 'SBL') AND (qStockCode LIKE @StockCode) AND (qFundCode LIKE @FundC"& _ 
                "ode) AND (ReversalFlag = 0)))"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BoBizDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MaturityDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(32).CommandText = "SELECT        BoDORDAVIOPositionTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionT"& _ 
                "rn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WH"& _ 
                "ERE        (SettleID = @SettleID) and ReversalFlag=0"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettleID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "SettleID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(33).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qStockCode = @OriginalStockCode)"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OriginalStockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(34).CommandText = "SELECT Trn.* FROM BoDORDAVIOPositionTrn AS Trn LEFT OUTER JOIN aaDORDAVIOFundSdf AS Fund ON "& _ 
                "Trn.qFundCode = Fund.qFundCode WHERE (Trn.ReversalFlag = 1) AND (Trn.TradeDate = "& _ 
                "@TradeDate) AND (Trn.qFundCode LIKE @qfundcode) AND (Trn.qStockCode LIKE @qStockc"& _ 
                "ode) AND (Trn.qProductType LIKE @qProductType) AND (Trn.qEventTrxID NOT LIKE '%R'"& _ 
                ") AND (Fund.ShadowFlag = 0)"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qfundcode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockcode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qProductType", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(35).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(35).CommandText = "SELECT Trn.* FROM BoDORDAVIOPositionTrn AS Trn LEFT OUTER JOIN aaDORDAVIOFundSdf AS Fund ON "& _ 
                "Trn.qFundCode = Fund.qFundCode WHERE (Trn.TradeDate = @TradeDate) AND (Trn.qCPCod"& _ 
                "e = @CPCode) AND (Trn.qProductType IN ('EQT', 'SBL')) AND (Fund.ShadowFlag = 0)"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT        BoDORDAVIOPositionTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionT"& _ 
                "rn where TradeDate = @TradeDate and qTrnCode = @TrnCode and ReversalFlag = 0"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.[Char], 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(37) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "SELECT        BoDORDAVIOPositionTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                " qTrnCode = @TrnCode AND qFundCode = @FundCode AND TradeDate = @TradeDate AND Rev"& _ 
                "ersalFlag = 0 and qEventTrxID not in (select qMasterID from BoDORDAVIOPositionTrn wher"& _ 
                "e qTrnCode ='hs' and ReversalFlag = 0)"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.[Char], 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "SELECT * "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM BoDORDAVIOPositionTrn "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (qTrnCode "& _ 
                "= @TrnCode) AND (qMasterID = @MasterID) AND (ReversalFlag = 0)"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.[Char], 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "SELECT        BoDORDAVIOPositionTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionT"& _ 
                "rn where qTrnCode = @TrnCode and TradeDate = @TradeDate"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.[Char], 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(40) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(40).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(40).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qVoucherID = @RefNo)"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "qVoucherID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(41).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(41).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qVoucherID = @RefNo) AND (ReversalFlag = 0)"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "qVoucherID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(42).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(42).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectDebtorsTotTranProceed"
            Me._commandCollection(42).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(43).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(43).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectDebtorsTotNetProceedSCMtm"
            Me._commandCollection(43).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GlobalID", Global.System.Data.SqlDbType.[Char], 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(44).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(44).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectDivTotTranProceed"
            Me._commandCollection(44).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(45).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(45).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectDivTotNetProceedSCMtm"
            Me._commandCollection(45).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GlobalID", Global.System.Data.SqlDbType.[Char], 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(46) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(46).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(46).CommandText = "dbo.sp_DynamicSQL"
            Me._commandCollection(46).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(46).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(46).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SQL", Global.System.Data.SqlDbType.NVarChar, Integer.MaxValue, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(47) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(47).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(47).CommandText = "SELECT A.* FROM BoDORDAVIOPositionTrn AS A INNER JOIN dbo.fn_GetFundListByCompany(@Comp"& _ 
                "anyID) AS B ON A.qFundCode = B.qFundCode WHERE (A.qFundCode LIKE @FundCode) AND ("& _ 
                "A.TradeDate = @dtTradeDate) AND (A.qProductType = 'FRX') AND (A.ReversalFlag = 0)"& _ 
                " AND (B.ShadowFlag = 0)"
            Me._commandCollection(47).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtTradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(48).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(48).CommandText = "SELECT A.* FROM BoDORDAVIOPositionTrn AS A INNER JOIN dbo.fn_GetFundListByCompany(@Comp"& _ 
                "anyID) AS B ON A.qFundCode = B.qFundCode WHERE (A.qTrnCode IN (SELECT Item FROM "& _ 
                "dbo.fn_GetListArray(@TrnCode) AS fn_GetListArray_1)) AND (A.qFundCode LIKE @FundC"& _ 
                "ode) AND (A.qStockCode LIKE @StockCode) AND (A.TradeDate >= @dtStartDate) AND (A."& _ 
                "TradeDate <= @dtEndDate) AND (A.qProductType = 'FWD') AND (A.ReversalFlag = 0) AN"& _ 
                "D (B.ShadowFlag = 0)"
            Me._commandCollection(48).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(49).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(49).CommandText = "SELECT A.* FROM BoDORDAVIOPositionTrn AS A INNER JOIN dbo.fn_GetFundListByCompany(@Comp"& _ 
                "anyID) AS B ON A.qFundCode = B.qFundCode WHERE (A.qTrnCode IN (SELECT Item FROM "& _ 
                "dbo.fn_GetListArray(@TrnCode) AS fn_GetListArray_1)) AND (A.qFundCode LIKE @FundC"& _ 
                "ode) AND (A.qStockCode LIKE @StockCode) AND (A.TradeDate >= @dtStartDate) AND (A."& _ 
                "TradeDate <= @dtEndDate) AND (A.qProductType = 'LNK') AND (A.ReversalFlag = 0)"
            Me._commandCollection(49).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnCode", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(50) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(50).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(50).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qMasterID = @MasterID) AND (qTrnCode IN ('RW"& _ 
                "', 'FW'))"
            Me._commandCollection(50).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(50).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(51) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(51).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(51).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qTrnCode = 'ZB') AND (TradeDate = @TradeDate"& _ 
                ") AND (qStockCode LIKE @StockCode) AND (qCPCode LIKE @CPCode) AND (ReversalFlag ="& _ 
                " 0)"
            Me._commandCollection(51).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(51).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(51).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(51).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(52) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(52).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(52).CommandText = "SELECT        ISNULL(SUM(UnitFaceValue), 0) AS UnitFaceValue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FR"& _ 
                "OM            BoDORDAVIOPositionTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (qTrnCode = 'ZM') AND (qMa"& _ 
                "sterID = @MasterID) AND (SettFlag = 0)"
            Me._commandCollection(52).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(52).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(53).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(53).CommandText = "SELECT * FROM BoDORDAVIOPositionTrn WHERE (qTrnCode = 'ZM') AND (SettFlag = 0)"
            Me._commandCollection(53).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(54) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(54).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(54).CommandText = "dbo.pBoDORDAVIOPositionTrnTotGainByAccDateByMstID"
            Me._commandCollection(54).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MstBuyID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(55).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(55).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectTotGainByFundByStockByAccDate"
            Me._commandCollection(55).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(56).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(56).CommandText = "dbo.pBoDORDAVIOPositionTrnGetCapitalByFundByDate"
            Me._commandCollection(56).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(57).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(57).CommandText = "SELECT        SUM(UnitFaceValue) AS UnitFaceValue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        "& _ 
                "    BoDORDAVIOPositionTrn WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (qFundCode "& _ 
                "= @FundCode) AND (qStockCode = @StockCode) AND (MaturityDate > @BizDate) AND (qPr"& _ 
                "oductType = 'SBL') AND (ReversalFlag = 0)"
            Me._commandCollection(57).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(57).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BizDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MaturityDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(58).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(58).CommandText = "dbo.pBoDORDAVIOPositionTrnSelectCreationTrnByFundByDate"
            Me._commandCollection(58).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(58).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(59) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(59).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(59).CommandText = "dbo.pBoDORDAVIOPositionTrnUpdateBndTrnbyStockNCD"
            Me._commandCollection(59).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(59).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(59).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgNCD", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(59).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(59).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LCD", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(59).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Check", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(60).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(60).CommandText = "UPDATE       BoDORDAVIOPositionTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET               AccSCContro"& _ 
                "l = @AccSCControl, AccSCNetProceed = @AccSCNetProceed,  AccProceed = @AccProceed"& _ 
                ",  AccCapital = @AccCapital, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AccTI = @AccTI,  AccGain = @A"& _ 
                "ccGain, AccAmortAccre = @AccAmortAccre,  AccPreAcq = @AccPreAcq, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                      AccExpenses = @AccExpenses, AccFXGnL = @AccFXGnL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        ("& _ 
                "qEventTrxID = @Original_qEventTrxID)"
            Me._commandCollection(60).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccSCControl", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccSCControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccSCNetProceed", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccSCNetProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccProceed", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccCapital", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccCapital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccTI", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccTI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccGain", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccGain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccAmortAccre", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccAmortAccre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccPreAcq", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccPreAcq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccExpenses", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccExpenses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccFXGnL", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AccFXGnL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(61) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(61).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(61).CommandText = "dbo.pBoDORDAVIOPositionTrnUpdateMasterID"
            Me._commandCollection(61).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(61).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(61).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(61).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(61).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(61).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(61).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OriginalMasterID", Global.System.Data.SqlDbType.NVarChar, 26, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(62) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(62).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(62).CommandText = "dbo.pBoDORDAVIOPositionTrnUpdatePayDate"
            Me._commandCollection(62).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(62).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(62).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@newPayDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(62).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(62).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(62).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@eventID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(63) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(63).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(63).CommandText = "UPDATE       BoDORDAVIOPositionTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                qTranMethod = "& _ 
                "@qTranMethod"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (qEventTrxID = @Original_qEventTrxID)"
            Me._commandCollection(63).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(63).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTranMethod", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "qTranMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(63).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
