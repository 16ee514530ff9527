Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProGenBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "BoDORDAVIOPositionTrn"
            tableMapping.ColumnMappings.Add("qEventTrxID", "qEventTrxID")
            tableMapping.ColumnMappings.Add("qTrnCode", "qTrnCode")
            tableMapping.ColumnMappings.Add("qProductType", "qProductType")
            tableMapping.ColumnMappings.Add("Remarks", "Remarks")
            tableMapping.ColumnMappings.Add("SettleID", "SettleID")
            tableMapping.ColumnMappings.Add("SettleGroup", "SettleGroup")
            tableMapping.ColumnMappings.Add("qVoucherID", "qVoucherID")
            tableMapping.ColumnMappings.Add("MasterBuyID", "MasterBuyID")
            tableMapping.ColumnMappings.Add("qTranMethod", "qTranMethod")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qCDSAcc", "qCDSAcc")
            tableMapping.ColumnMappings.Add("TradeDate", "TradeDate")
            tableMapping.ColumnMappings.Add("ValueDate", "ValueDate")
            tableMapping.ColumnMappings.Add("PayDate", "PayDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("AccDate", "AccDate")
            tableMapping.ColumnMappings.Add("RevDate", "RevDate")
            tableMapping.ColumnMappings.Add("qAssetAccType", "qAssetAccType")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("TranPrice", "TranPrice")
            tableMapping.ColumnMappings.Add("fTranRefPrice", "fTranRefPrice")
            tableMapping.ColumnMappings.Add("WSPrice", "WSPrice")
            tableMapping.ColumnMappings.Add("WSYTM", "WSYTM")
            tableMapping.ColumnMappings.Add("WSProfit", "WSProfit")
            tableMapping.ColumnMappings.Add("WSSettledValue", "WSSettledValue")
            tableMapping.ColumnMappings.Add("SettCurrency", "SettCurrency")
            tableMapping.ColumnMappings.Add("qBankAccNo", "qBankAccNo")
            tableMapping.ColumnMappings.Add("PaymentEntity", "PaymentEntity")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("ContractNote", "ContractNote")
            tableMapping.ColumnMappings.Add("ExchgRateSF", "ExchgRateSF")
            tableMapping.ColumnMappings.Add("TranYTM", "TranYTM")
            tableMapping.ColumnMappings.Add("SellYTM", "SellYTM")
            tableMapping.ColumnMappings.Add("AmortYTM", "AmortYTM")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("CummFV", "CummFV")
            tableMapping.ColumnMappings.Add("BaseMasterUnits", "BaseMasterUnits")
            tableMapping.ColumnMappings.Add("ExFaceValue", "ExFaceValue")
            tableMapping.ColumnMappings.Add("CostSC", "CostSC")
            tableMapping.ColumnMappings.Add("CostFC", "CostFC")
            tableMapping.ColumnMappings.Add("CummCost", "CummCost")
            tableMapping.ColumnMappings.Add("SCGrossProceed", "SCGrossProceed")
            tableMapping.ColumnMappings.Add("TranSCControl", "TranSCControl")
            tableMapping.ColumnMappings.Add("AccSCControl", "AccSCControl")
            tableMapping.ColumnMappings.Add("SCNetProceed", "SCNetProceed")
            tableMapping.ColumnMappings.Add("AccSCNetProceed", "AccSCNetProceed")
            tableMapping.ColumnMappings.Add("TranProceed", "TranProceed")
            tableMapping.ColumnMappings.Add("AccProceed", "AccProceed")
            tableMapping.ColumnMappings.Add("TranBuyCapital", "TranBuyCapital")
            tableMapping.ColumnMappings.Add("AccCapital", "AccCapital")
            tableMapping.ColumnMappings.Add("TranIncome", "TranIncome")
            tableMapping.ColumnMappings.Add("AccTI", "AccTI")
            tableMapping.ColumnMappings.Add("TranGains", "TranGains")
            tableMapping.ColumnMappings.Add("AccGain", "AccGain")
            tableMapping.ColumnMappings.Add("TranAmortAccre", "TranAmortAccre")
            tableMapping.ColumnMappings.Add("AccAmortAccre", "AccAmortAccre")
            tableMapping.ColumnMappings.Add("TranPreAcq", "TranPreAcq")
            tableMapping.ColumnMappings.Add("AccPreAcq", "AccPreAcq")
            tableMapping.ColumnMappings.Add("TranExpenses", "TranExpenses")
            tableMapping.ColumnMappings.Add("AccExpenses", "AccExpenses")
            tableMapping.ColumnMappings.Add("TranFXGnL", "TranFXGnL")
            tableMapping.ColumnMappings.Add("AccFXGnL", "AccFXGnL")
            tableMapping.ColumnMappings.Add("MarriedDeal", "MarriedDeal")
            tableMapping.ColumnMappings.Add("BrokerageFee", "BrokerageFee")
            tableMapping.ColumnMappings.Add("ClearingFee", "ClearingFee")
            tableMapping.ColumnMappings.Add("StampDuty", "StampDuty")
            tableMapping.ColumnMappings.Add("OtherFee", "OtherFee")
            tableMapping.ColumnMappings.Add("VAT", "VAT")
            tableMapping.ColumnMappings.Add("VATF", "VATF")
            tableMapping.ColumnMappings.Add("SalesTax", "SalesTax")
            tableMapping.ColumnMappings.Add("TransactionLevy", "TransactionLevy")
            tableMapping.ColumnMappings.Add("GSTRevCharge", "GSTRevCharge")
            tableMapping.ColumnMappings.Add("CustodianFeeCC", "CustodianFeeCC")
            tableMapping.ColumnMappings.Add("CustodianFeeFC", "CustodianFeeFC")
            tableMapping.ColumnMappings.Add("CustodianCode", "CustodianCode")
            tableMapping.ColumnMappings.Add("CustDebitGL", "CustDebitGL")
            tableMapping.ColumnMappings.Add("CustCreditGL", "CustCreditGL")
            tableMapping.ColumnMappings.Add("CustSettleID", "CustSettleID")
            tableMapping.ColumnMappings.Add("CustCurrency", "CustCurrency")
            tableMapping.ColumnMappings.Add("SettFlag", "SettFlag")
            tableMapping.ColumnMappings.Add("ReversalFlag", "ReversalFlag")
            tableMapping.ColumnMappings.Add("TrialBalanceRef", "TrialBalanceRef")
            tableMapping.ColumnMappings.Add("qMasterID", "qMasterID")
            tableMapping.ColumnMappings.Add("qEvtDeclareID", "qEvtDeclareID")
            tableMapping.ColumnMappings.Add("PurchaseDate", "PurchaseDate")
            tableMapping.ColumnMappings.Add("CapProcDate", "CapProcDate")
            tableMapping.ColumnMappings.Add("ProcessDate", "ProcessDate")
            tableMapping.ColumnMappings.Add("CrossTrade", "CrossTrade")
            tableMapping.ColumnMappings.Add("ContraTrade", "ContraTrade")
            tableMapping.ColumnMappings.Add("LCD", "LCD")
            tableMapping.ColumnMappings.Add("NCD", "NCD")
            tableMapping.ColumnMappings.Add("ParcelID", "ParcelID")
            tableMapping.ColumnMappings.Add("SellParcelID", "SellParcelID")
            tableMapping.ColumnMappings.Add("CshRollOverFlag", "CshRollOverFlag")
            tableMapping.ColumnMappings.Add("ShortSellStatus", "ShortSellStatus")
            tableMapping.ColumnMappings.Add("qInvType", "qInvType")
            tableMapping.ColumnMappings.Add("BCC", "BCC")
            tableMapping.ColumnMappings.Add("CshTrnAccruedValuation", "CshTrnAccruedValuation")
            tableMapping.ColumnMappings.Add("ParcelAveFlag", "ParcelAveFlag")
            tableMapping.ColumnMappings.Add("ZeroRatePriceOK", "ZeroRatePriceOK")
            tableMapping.ColumnMappings.Add("ValMethod", "ValMethod")
            tableMapping.ColumnMappings.Add("DealerKeyInDate", "DealerKeyInDate")
            tableMapping.ColumnMappings.Add("DealerKeyInBy", "DealerKeyInBy")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("SettMode", "SettMode")
            tableMapping.ColumnMappings.Add("SCTranNetProceed", "SCTranNetProceed")
            tableMapping.ColumnMappings.Add("RecalcTran", "RecalcTran")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM BoDORDAVIOPositionTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qEventTrxID = @Original_qEventTrxID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 19,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BoDORDAVIOPositionTrn] ([qEventTrxID], [qTrnCode], [qProductType], [Remar"& _ 
                "ks], [SettleID], [SettleGroup], [qVoucherID], [MasterBuyID], [qTranMethod], [qFu"& _ 
                "ndCode], [qCDSAcc], [TradeDate], [ValueDate], [PayDate], [MaturityDate], [AccDa"& _ 
                "te], [RevDate], [qAssetAccType], [qCPCode], [TranPrice], [fTranRefPrice], [WSPri"& _ 
                "ce], [WSYTM], [WSProfit], [WSSettledValue], [SettCurrency], [qBankAccNo], [Payme"& _ 
                "ntEntity], [qStockCode], [ContractNote], [ExchgRateSF], [TranYTM], [SellYTM], [A"& _ 
                "mortYTM], [UnitFaceValue], [CummFV], [BaseMasterUnits], [ExFaceValue], [CostSC],"& _ 
                " [CostFC], [CummCost], [SettMode], [SCGrossProceed], [SCTranNetProceed], [TranSC"& _ 
                "Control], [AccSCControl], [SCNetProceed], [AccSCNetProceed], [TranProceed], [Ac"& _ 
                "cProceed], [TranBuyCapital], [AccCapital], [TranIncome], [AccTI], [TranGains], ["& _ 
                "AccGain], [TranAmortAccre], [AccAmortAccre], [TranPreAcq], [AccPreAcq], [TranExp"& _ 
                "enses], [AccExpenses], [TranFXGnL], [AccFXGnL], [MarriedDeal], [BrokerageFee], ["& _ 
                "ClearingFee], [StampDuty], [OtherFee], [VAT], [VATF], [SalesTax], [TransactionLe"& _ 
                "vy], [GSTRevCharge], [CustodianFeeCC], [CustodianFeeFC], [CustodianCode], [CustD"& _ 
                "ebitGL], [CustCreditGL], [CustSettleID], [CustCurrency], [SettFlag], [ReversalFl"& _ 
                "ag], [TrialBalanceRef], [qMasterID], [qEvtDeclareID], [PurchaseDate], [CapProcDa"& _ 
                "te], [ProcessDate], [CrossTrade], [ContraTrade], [LCD], [NCD], [ParcelID], [Sell"& _ 
                "ParcelID], [CshRollOverFlag], [ShortSellStatus], [qInvType], [BCC], [CshTrnAccru"& _ 
                "edValuation], [ParcelAveFlag], [ZeroRatePriceOK], [ValMethod], [RecalcTran], [De"& _ 
                "alerKeyInDate], [DealerKeyInBy], [KeyInDate], [KeyInBy]) VALUES (@qEventTrxID, "& _ 
                "@qTrnCode, @qProductType, @Remarks, @SettleID, @SettleGroup, @qVoucherID, @Maste"& _ 
                "rBuyID, @qTranMethod, @qFundCode, @qCDSAcc, @TradeDate, @ValueDate, @PayDate, @M"& _ 
                "aturityDate, @AccDate, @RevDate, @qAssetAccType, @qCPCode, @TranPrice, @fTranRef"& _ 
                "Price, @WSPrice, @WSYTM, @WSProfit, @WSSettledValue, @SettCurrency, @qBankAccNo,"& _ 
                " @PaymentEntity, @qStockCode, @ContractNote, @ExchgRateSF, @TranYTM, @SellYTM, @"& _ 
                "AmortYTM, @UnitFaceValue, @CummFV, @BaseMasterUnits, @ExFaceValue, @CostSC, @Cos"& _ 
                "tFC, @CummCost, @SettMode, @SCGrossProceed, @SCTranNetProceed, @TranSCControl, @"& _ 
                "AccSCControl, @SCNetProceed, @AccSCNetProceed, @TranProceed, @AccProceed, @TranB"& _ 
                "uyCapital, @AccCapital, @TranIncome, @AccTI, @TranGains, @AccGain, @TranAmortAcc"& _ 
                "re, @AccAmortAccre, @TranPreAcq, @AccPreAcq, @TranExpenses, @AccExpenses, @TranF"& _ 
                "XGnL, @AccFXGnL, @MarriedDeal, @BrokerageFee, @ClearingFee, @StampDuty, @OtherFe"& _ 
                "e, @VAT, @VATF, @SalesTax, @TransactionLevy, @GSTRevCharge, @CustodianFeeCC, @Cu"& _ 
                "stodianFeeFC, @CustodianCode, @CustDebitGL, @CustCreditGL, @CustSettleID, @CustC"& _ 
                "urrency, @SettFlag, @ReversalFlag, @TrialBalanceRef, @qMasterID, @qEvtDeclareID,"& _ 
                " @PurchaseDate, @CapProcDate, @ProcessDate, @CrossTrade, @ContraTrade, @LCD, @NC"& _ 
                "D, @ParcelID, @SellParcelID, @CshRollOverFlag, @ShortSellStatus, @qInvType, @BCC"& _ 
                ", @CshTrnAccruedValuation, @ParcelAveFlag, @ZeroRatePriceOK, @ValMethod, @Recalc"& _ 
                "Tran, @DealerKeyInDate, @DealerKeyInBy, @KeyInDate, @KeyInBy);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qEventTrxID, qTrnCode,"& _ 
                " qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMet"& _ 
                "hod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, R"& _ 
                "evDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProf"& _ 
                "it, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, Contrac"& _ 
                "tNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMaste"& _ 
                "rUnits, ExFaceValue, CostSC, CostFC, CummCost, SettMode, SCGrossProceed, SCTranN"& _ 
                "etProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProce"& _ 
                "ed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGai"& _ 
                "n, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpens"& _ 
                "es, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, Othe"& _ 
                "rFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, Custod"& _ 
                "ianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, "& _ 
                "SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, "& _ 
                "CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParce"& _ 
                "lID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, Par"& _ 
                "celAveFlag, ZeroRatePriceOK, ValMethod, RecalcTran, DealerKeyInDate, DealerKeyIn"& _ 
                "By, KeyInDate, KeyInBy FROM BoDORDAVIOPositionTrn WHERE (qEventTrxID = @qEventTrxID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTrnCode", Global.System.Data.SqlDbType.[Char], 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qProductType", Global.System.Data.SqlDbType.[Char], 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remarks", Global.System.Data.SqlDbType.Text, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "Remarks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettleID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettleID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettleGroup", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettleGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qVoucherID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qVoucherID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterBuyID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "MasterBuyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTranMethod", Global.System.Data.SqlDbType.SmallInt, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qTranMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCDSAcc", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qCDSAcc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValueDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ValueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "PayDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaturityDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "MaturityDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "RevDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAssetAccType", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qAssetAccType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCPCode", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranPrice", Global.System.Data.SqlDbType.Float, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fTranRefPrice", Global.System.Data.SqlDbType.Float, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "fTranRefPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSPrice", Global.System.Data.SqlDbType.Float, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "WSPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSYTM", Global.System.Data.SqlDbType.Float, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "WSYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSProfit", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "WSProfit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSSettledValue", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "WSSettledValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettCurrency", Global.System.Data.SqlDbType.[Char], 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBankAccNo", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qBankAccNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaymentEntity", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentEntity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockCode", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContractNote", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ContractNote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchgRateSF", Global.System.Data.SqlDbType.Float, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ExchgRateSF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranYTM", Global.System.Data.SqlDbType.Float, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellYTM", Global.System.Data.SqlDbType.Float, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SellYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmortYTM", Global.System.Data.SqlDbType.Float, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AmortYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitFaceValue", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "UnitFaceValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CummFV", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CummFV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseMasterUnits", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "BaseMasterUnits", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExFaceValue", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ExFaceValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostSC", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CostSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostFC", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CostFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CummCost", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CummCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettMode", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SCGrossProceed", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SCGrossProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SCTranNetProceed", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SCTranNetProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranSCControl", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranSCControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccSCControl", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccSCControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SCNetProceed", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SCNetProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccSCNetProceed", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccSCNetProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranProceed", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccProceed", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranBuyCapital", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranBuyCapital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccCapital", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccCapital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranIncome", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranIncome", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccTI", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccTI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranGains", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranGains", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccGain", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccGain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranAmortAccre", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranAmortAccre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccAmortAccre", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccAmortAccre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranPreAcq", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranPreAcq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccPreAcq", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccPreAcq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranExpenses", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranExpenses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccExpenses", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccExpenses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranFXGnL", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranFXGnL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccFXGnL", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccFXGnL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarriedDeal", Global.System.Data.SqlDbType.[Char], 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "MarriedDeal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFee", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "BrokerageFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClearingFee", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ClearingFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StampDuty", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "StampDuty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherFee", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "OtherFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VAT", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "VAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VATF", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "VATF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesTax", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SalesTax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransactionLevy", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TransactionLevy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRevCharge", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRevCharge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeCC", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeFC", Global.System.Data.SqlDbType.Money, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianCode", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustDebitGL", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustDebitGL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustCreditGL", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustCreditGL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustSettleID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustSettleID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustCurrency", Global.System.Data.SqlDbType.[Char], 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettFlag", Global.System.Data.SqlDbType.SmallInt, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReversalFlag", Global.System.Data.SqlDbType.SmallInt, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ReversalFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrialBalanceRef", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TrialBalanceRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEvtDeclareID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qEvtDeclareID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CapProcDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CapProcDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProcessDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ProcessDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrossTrade", Global.System.Data.SqlDbType.SmallInt, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CrossTrade", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContraTrade", Global.System.Data.SqlDbType.SmallInt, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ContraTrade", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LCD", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "LCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCD", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "NCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellParcelID", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SellParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshRollOverFlag", Global.System.Data.SqlDbType.Int, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CshRollOverFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShortSellStatus", Global.System.Data.SqlDbType.Int, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ShortSellStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qInvType", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qInvType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BCC", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "BCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshTrnAccruedValuation", Global.System.Data.SqlDbType.Int, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CshTrnAccruedValuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelAveFlag", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelAveFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZeroRatePriceOK", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ZeroRatePriceOK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValMethod", Global.System.Data.SqlDbType.NVarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ValMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecalcTran", Global.System.Data.SqlDbType.SmallInt, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "RecalcTran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerKeyInDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerKeyInBy", Global.System.Data.SqlDbType.VarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE BoDORDAVIOPositionTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          qEventTrxID = @qEventTrxID, qTrnCode = @qTrnCode, qProductType"& _ 
                " = @qProductType, Remarks = @Remarks, SettleID = @SettleID, SettleGroup = @Settl"& _ 
                "eGroup, qVoucherID = @qVoucherID, MasterBuyID = @MasterBuyID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " qTranMethod = @qTranMethod, qFundCode = @qFundCode, qCDSAcc = @qCDSAcc, TradeDat"& _ 
                "e = @TradeDate, ValueDate = @ValueDate, PayDate = @PayDate, MaturityDate = @Matu"& _ 
                "rityDate, AccDate = @AccDate, RevDate = @RevDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " qAssetAccType = @qAssetAccType, qCPCode = @qCPCode, TranPrice = @TranPrice, fTra"& _ 
                "nRefPrice = @fTranRefPrice, WSPrice = @WSPrice, WSYTM = @WSYTM, WSProfit = @WSPr"& _ 
                "ofit, WSSettledValue = @WSSettledValue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " SettCurrency = @SettCurrency, qBankAccNo = @qBankAccNo, PaymentEntity = @Payment"& _ 
                "Entity, qStockCode = @qStockCode, ContractNote = @ContractNote, ExchgRateSF = @Ex"& _ 
                "chgRateSF, TranYTM = @TranYTM, SellYTM = @SellYTM, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " AmortYTM = @AmortYTM, UnitFaceValue = @UnitFaceValue, CummFV = @CummFV, BaseMast"& _ 
                "erUnits = @BaseMasterUnits, ExFaceValue = @ExFaceValue, CostSC = @CostSC, CostFC "& _ 
                "= @CostFC, CummCost = @CummCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " SettMode = @SettMode, SCGrossProceed = @SCGrossProceed, SCTranNetProceed = @SCTra"& _ 
                "nNetProceed, TranSCControl = @TranSCControl, AccSCControl = @AccSCControl, SCNetP"& _ 
                "roceed = @SCNetProceed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " AccSCNetProceed = @AccSCNetProceed, TranProceed = @TranProceed, AccProceed = @Ac"& _ 
                "cProceed, TranBuyCapital = @TranBuyCapital, AccCapital = @AccCapital, TranIncome "& _ 
                "= @TranIncome, AccTI = @AccTI, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " TranGains = @TranGains, AccGain = @AccGain, TranAmortAccre = @TranAmortAccre, Ac"& _ 
                "cAmortAccre = @AccAmortAccre, TranPreAcq = @TranPreAcq, AccPreAcq = @AccPreAcq, "& _ 
                "TranExpenses = @TranExpenses, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " AccExpenses = @AccExpenses, TranFXGnL = @TranFXGnL, AccFXGnL = @AccFXGnL, Marrie"& _ 
                "dDeal = @MarriedDeal, BrokerageFee = @BrokerageFee, ClearingFee = @ClearingFee, "& _ 
                "StampDuty = @StampDuty, OtherFee = @OtherFee, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " VAT = @VAT, VATF = @VATF, SalesTax = @SalesTax, TransactionLevy = @TransactionLe"& _ 
                "vy, GSTRevCharge = @GSTRevCharge, CustodianFeeCC = @CustodianFeeCC, CustodianFeeF"& _ 
                "C = @CustodianFeeFC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " CustodianCode = @CustodianCode, CustDebitGL = @CustDebitGL, CustCreditGL = @Cust"& _ 
                "CreditGL, CustSettleID = @CustSettleID, CustCurrency = @CustCurrency, SettFlag = "& _ 
                "@SettFlag, ReversalFlag = @ReversalFlag, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " TrialBalanceRef = @TrialBalanceRef, qMasterID = @qMasterID, qEvtDeclareID = @qEv"& _ 
                "tDeclareID, PurchaseDate = @PurchaseDate, CapProcDate = @CapProcDate, ProcessDate"& _ 
                " = @ProcessDate, CrossTrade = @CrossTrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " ContraTrade = @ContraTrade, LCD = @LCD, NCD = @NCD, ParcelID = @ParcelID, SellPa"& _ 
                "rcelID = @SellParcelID, CshRollOverFlag = @CshRollOverFlag, ShortSellStatus = @Sh"& _ 
                "ortSellStatus, qInvType = @qInvType, BCC = @BCC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " CshTrnAccruedValuation = @CshTrnAccruedValuation, ParcelAveFlag = @ParcelAveFlag"& _ 
                ", ZeroRatePriceOK = @ZeroRatePriceOK, ValMethod = @ValMethod, RecalcTran = @Recal"& _ 
                "cTran, DealerKeyInDate = @DealerKeyInDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                " DealerKeyInBy = @DealerKeyInBy, KeyInDate = @KeyInDate, KeyInBy = @KeyInBy"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qEventTrxID = @O"& _ 
                "riginal_qEventTrxID); "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qEventTrxID, qTrnCode, qProductType, Remarks,"& _ 
                " SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc,"& _ 
                " TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, q"& _ 
                "CPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, Sett"& _ 
                "Currency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, Tran"& _ 
                "YTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, Cos"& _ 
                "tSC, CostFC, CummCost, SettMode, SCGrossProceed, SCTranNetProceed, TranSCControl,"& _ 
                " AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCa"& _ 
                "pital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmor"& _ 
                "tAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, M"& _ 
                "arriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax,"& _ 
                " TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, C"& _ 
                "ustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, Tr"& _ 
                "ialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate,"& _ 
                " CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, Sho"& _ 
                "rtSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePric"& _ 
                "eOK, ValMethod, RecalcTran, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy"& _ 
                " FROM BoDORDAVIOPositionTrn WHERE (qEventTrxID = @qEventTrxID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 19,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTrnCode", Global.System.Data.SqlDbType.[Char], 2,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qProductType", Global.System.Data.SqlDbType.[Char], 3,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qProductType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remarks", Global.System.Data.SqlDbType.Text, 2147483647,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "Remarks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettleID", Global.System.Data.SqlDbType.NVarChar, 19,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettleID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettleGroup", Global.System.Data.SqlDbType.NVarChar, 50,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettleGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qVoucherID", Global.System.Data.SqlDbType.NVarChar, 40,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qVoucherID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterBuyID", Global.System.Data.SqlDbType.NVarChar, 26,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "MasterBuyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTranMethod", Global.System.Data.SqlDbType.SmallInt, 2,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qTranMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 15,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCDSAcc", Global.System.Data.SqlDbType.NVarChar, 19,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qCDSAcc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValueDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ValueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "PayDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaturityDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "MaturityDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "RevDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAssetAccType", Global.System.Data.SqlDbType.NVarChar, 3,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qAssetAccType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCPCode", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranPrice", Global.System.Data.SqlDbType.Float, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fTranRefPrice", Global.System.Data.SqlDbType.Float, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "fTranRefPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSPrice", Global.System.Data.SqlDbType.Float, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "WSPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSYTM", Global.System.Data.SqlDbType.Float, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "WSYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSProfit", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "WSProfit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSSettledValue", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "WSSettledValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettCurrency", Global.System.Data.SqlDbType.[Char], 3,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBankAccNo", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qBankAccNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaymentEntity", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentEntity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockCode", Global.System.Data.SqlDbType.NVarChar, 50,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContractNote", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ContractNote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchgRateSF", Global.System.Data.SqlDbType.Float, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ExchgRateSF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranYTM", Global.System.Data.SqlDbType.Float, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellYTM", Global.System.Data.SqlDbType.Float, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SellYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmortYTM", Global.System.Data.SqlDbType.Float, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AmortYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitFaceValue", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "UnitFaceValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CummFV", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CummFV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseMasterUnits", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "BaseMasterUnits", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExFaceValue", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ExFaceValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostSC", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CostSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostFC", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CostFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CummCost", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CummCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettMode", Global.System.Data.SqlDbType.NVarChar, 2,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SCGrossProceed", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SCGrossProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SCTranNetProceed", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SCTranNetProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranSCControl", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranSCControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccSCControl", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccSCControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SCNetProceed", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SCNetProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccSCNetProceed", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccSCNetProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranProceed", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccProceed", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccProceed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranBuyCapital", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranBuyCapital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccCapital", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccCapital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranIncome", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranIncome", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccTI", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccTI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranGains", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranGains", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccGain", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccGain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranAmortAccre", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranAmortAccre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccAmortAccre", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccAmortAccre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranPreAcq", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranPreAcq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccPreAcq", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccPreAcq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranExpenses", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranExpenses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccExpenses", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccExpenses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranFXGnL", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TranFXGnL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccFXGnL", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "AccFXGnL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarriedDeal", Global.System.Data.SqlDbType.[Char], 3,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "MarriedDeal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFee", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "BrokerageFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClearingFee", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ClearingFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StampDuty", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "StampDuty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherFee", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "OtherFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VAT", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "VAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VATF", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "VATF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesTax", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SalesTax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransactionLevy", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TransactionLevy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRevCharge", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRevCharge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeCC", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeFC", Global.System.Data.SqlDbType.Money, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianCode", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustDebitGL", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustDebitGL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustCreditGL", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustCreditGL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustSettleID", Global.System.Data.SqlDbType.NVarChar, 19,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustSettleID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustCurrency", Global.System.Data.SqlDbType.[Char], 3,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CustCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettFlag", Global.System.Data.SqlDbType.SmallInt, 2,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SettFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReversalFlag", Global.System.Data.SqlDbType.SmallInt, 2,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ReversalFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrialBalanceRef", Global.System.Data.SqlDbType.NVarChar, 6,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "TrialBalanceRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.NVarChar, 26,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEvtDeclareID", Global.System.Data.SqlDbType.NVarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qEvtDeclareID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CapProcDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CapProcDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProcessDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ProcessDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrossTrade", Global.System.Data.SqlDbType.SmallInt, 2,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CrossTrade", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContraTrade", Global.System.Data.SqlDbType.SmallInt, 2,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ContraTrade", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LCD", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "LCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCD", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "NCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelID", Global.System.Data.SqlDbType.NVarChar, 50,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellParcelID", Global.System.Data.SqlDbType.NVarChar, 50,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "SellParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshRollOverFlag", Global.System.Data.SqlDbType.Int, 4,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CshRollOverFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShortSellStatus", Global.System.Data.SqlDbType.Int, 4,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ShortSellStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qInvType", Global.System.Data.SqlDbType.NVarChar, 10,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qInvType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BCC", Global.System.Data.SqlDbType.NVarChar, 2147483647,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "BCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshTrnAccruedValuation", Global.System.Data.SqlDbType.Int, 4,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "CshTrnAccruedValuation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelAveFlag", Global.System.Data.SqlDbType.NVarChar, 10,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelAveFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZeroRatePriceOK", Global.System.Data.SqlDbType.NVarChar, 3,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ZeroRatePriceOK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValMethod", Global.System.Data.SqlDbType.NVarChar, 3,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "ValMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecalcTran", Global.System.Data.SqlDbType.SmallInt, 2,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "RecalcTran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerKeyInDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerKeyInBy", Global.System.Data.SqlDbType.VarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 8,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 20,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 19,  _
                        Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
