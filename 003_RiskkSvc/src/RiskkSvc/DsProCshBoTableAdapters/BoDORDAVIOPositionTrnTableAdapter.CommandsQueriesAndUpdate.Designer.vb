Option Strict Off
Option Explicit On

Imports System

Namespace RiskkSvc.DsProCshBoTableAdapters
    
    Partial Public Class BoDORDAVIOPositionTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select * From BoDORDAVIOPositionTrn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "Select * From BoDORDAVIOPositionTrn Where qTrnCode in ('BB','BC') and ParcelID = @Parce"& _ 
                "lID"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelID", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AccAmortAccre, AccCapital, AccDate, AccExpenses, AccFXGnL, AccGain, AccPre"& _ 
                "Acq, AccProceed, AccSCControl, AccSCNetProceed, AccTI, AmortYTM, BCC, BaseMaster"& _ 
                "Units, BrokerageFee, CapProcDate, ClearingFee, ContraTrade, ContractNote, CostFC"& _ 
                ", CostSC, CrossTrade, CshRollOverFlag, CshTrnAccruedValuation, CummCost, CummFV,"& _ 
                " CustCreditGL, CustCurrency, CustDebitGL, CustSettleID, CustodianCode, Custodian"& _ 
                "FeeCC, CustodianFeeFC, DealerKeyInBy, DealerKeyInDate, ExFaceValue, ExchgRateSF,"& _ 
                " GSTRevCharge, KeyInBy, KeyInDate, LCD, MarriedDeal, MasterBuyID, MaturityDate, "& _ 
                "NCD, OtherFee, ParcelAveFlag, ParcelID, PayDate, PaymentEntity, ProcessDate, Pur"& _ 
                "chaseDate, Remarks, RevDate, ReversalFlag, SCGrossProceed, SCNetProceed, SalesTa"& _ 
                "x, SettCurrency, SettFlag, SettleGroup, SettleID, ShortSellStatus, StampDuty, Tr"& _ 
                "adeDate, TranAmortAccre, TranBuyCapital, TranExpenses, TranFXGnL, TranGains, Tra"& _ 
                "nIncome, TranPreAcq, TranPrice, TranProceed, TranSCControl, TranYTM, TransactionL"& _ 
                "evy, TrialBalanceRef, UnitFaceValue, VAT, VATF, ValueDate, WSPrice, WSProfit, WS"& _ 
                "SettledValue, WSYTM, ZeroRatePriceOK, fTranRefPrice, qAssetAccType, qBankAccNo, "& _ 
                "qCDSAcc, qCPCode, qEventTrxID, qEvtDeclareID, qFundCode, qInvType, qMasterID, qP"& _ 
                "roductType, qStockCode, qTranMethod, qTrnCode, qVoucherID FROM BoDORDAVIOPositionTrn "& _ 
                "WHERE (qEventTrxID = @TranID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TranID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT fac.AccAmortAccre, fac.AccCapital, fac.AccDate, fac.AccExpenses, fac.AccFX"& _ 
                "GnL, fac.AccGain, fac.AccPreAcq, fac.AccProceed, fac.AccSCControl, fac.AccSCNetP"& _ 
                "roceed, fac.AccTI, fac.AmortYTM, fac.BCC, fac.BaseMasterUnits, fac.BrokerageFee,"& _ 
                " fac.CapProcDate, fac.ClearingFee, fac.ContraTrade, fac.ContractNote, fac.CostFC"& _ 
                ", fac.CostSC, fac.CrossTrade, fac.CshRollOverFlag, fac.CshTrnAccruedValuation, f"& _ 
                "ac.CummCost, fac.CummFV, fac.CustCreditGL, fac.CustCurrency, fac.CustDebitGL, fa"& _ 
                "c.CustSettleID, fac.CustodianCode, fac.CustodianFeeCC, fac.CustodianFeeFC, fac.D"& _ 
                "ealerKeyInBy, fac.DealerKeyInDate, fac.ExFaceValue, fac.ExchgRateSF, fac.GSTRevC"& _ 
                "harge, fac.KeyInBy, fac.KeyInDate, fac.LCD, fac.MarriedDeal, fac.MasterBuyID, fa"& _ 
                "c.MaturityDate, fac.NCD, fac.OtherFee, fac.ParcelAveFlag, fac.ParcelID, fac.PayD"& _ 
                "ate, fac.PaymentEntity, fac.ProcessDate, fac.PurchaseDate, fac.Remarks, fac.RevD"& _ 
                "ate, fac.ReversalFlag, fac.SCGrossProceed, fac.SCNetProceed, fac.SalesTax, fac.S"& _ 
                "ettCurrency, fac.SettFlag, fac.SettleGroup, fac.SettleID, fac.ShortSellStatus, f"& _ 
                "ac.StampDuty, fac.TradeDate, fac.TranAmortAccre, fac.TranBuyCapital, fac.TranExp"& _ 
                "enses, fac.TranFXGnL, fac.TranGains, fac.TranIncome, fac.TranPreAcq, fac.TranPri"& _ 
                "ce, fac.TranProceed, fac.TranSCControl, fac.TranYTM, fac.TransactionLevy, fac.Tr"& _ 
                "ialBalanceRef, fac.UnitFaceValue, fac.VAT, fac.VATF, fac.ValueDate, fac.WSPrice,"& _ 
                " fac.WSProfit, fac.WSSettledValue, fac.WSYTM, fac.ZeroRatePriceOK, fac.fTranRefP"& _ 
                "rice, fac.qAssetAccType, fac.qBankAccNo, fac.qCDSAcc, fac.qCPCode, fac.qEventTrx"& _ 
                "ID, fac.qEvtDeclareID, fac.qFundCode, fac.qInvType, fac.qMasterID, fac.qProductT"& _ 
                "ype, fac.qStockCode, fac.qTranMethod, fac.qTrnCode, fac.qVoucherID, mar.AccAmort"& _ 
                "Accre, mar.AccCapital, mar.AccDate, mar.AccExpenses, mar.AccFXGnL, mar.AccGain, "& _ 
                "mar.AccPreAcq, mar.AccProceed, mar.AccSCControl, mar.AccSCNetProceed, mar.AccTI,"& _ 
                " mar.AmortYTM, mar.BCC, mar.BaseMasterUnits, mar.BrokerageFee, mar.CapProcDate, "& _ 
                "mar.ClearingFee, mar.ContraTrade, mar.ContractNote, mar.CostFC, mar.CostSC, mar."& _ 
                "CrossTrade, mar.CshRollOverFlag, mar.CshTrnAccruedValuation, mar.CummCost, mar.C"& _ 
                "ummFV, mar.CustCreditGL, mar.CustCurrency, mar.CustDebitGL, mar.CustSettleID, ma"& _ 
                "r.CustodianCode, mar.CustodianFeeCC, mar.CustodianFeeFC, mar.DealerKeyInBy, mar."& _ 
                "DealerKeyInDate, mar.ExFaceValue, mar.ExchgRateSF, mar.GSTRevCharge, mar.KeyInBy"& _ 
                ", mar.KeyInDate, mar.LCD, mar.MarriedDeal, mar.MasterBuyID, mar.MaturityDate, ma"& _ 
                "r.NCD, mar.OtherFee, mar.ParcelAveFlag, mar.ParcelID, mar.PayDate, mar.PaymentEn"& _ 
                "tity, mar.ProcessDate, mar.PurchaseDate, mar.Remarks, mar.RevDate, mar.ReversalF"& _ 
                "lag, mar.SCGrossProceed, mar.SCNetProceed, mar.SalesTax, mar.SettCurrency, mar.Se"& _ 
                "ttFlag, mar.SettleGroup, mar.SettleID, mar.ShortSellStatus, mar.StampDuty, mar.T"& _ 
                "radeDate, mar.TranAmortAccre, mar.TranBuyCapital, mar.TranExpenses, mar.TranFXGn"& _ 
                "L, mar.TranGains, mar.TranIncome, mar.TranPreAcq, mar.TranPrice, mar.TranProceed"& _ 
                ", mar.TranSCControl, mar.TranYTM, mar.TransactionLevy, mar.TrialBalanceRef, mar."& _ 
                "UnitFaceValue, mar.VAT, mar.VATF, mar.ValueDate, mar.WSPrice, mar.WSProfit, mar."& _ 
                "WSSettledValue, mar.WSYTM, mar.ZeroRatePriceOK, mar.fTranRefPrice, mar.qAssetAcc"& _ 
                "Type, mar.qBankAccNo, mar.qCDSAcc, mar.qCPCode, mar.qEventTrxID, mar.qEvtDeclare"& _ 
                "ID, mar.qFundCode, mar.qInvType, mar.qMasterID, mar.qProductType, mar.qStockCode"& _ 
                ", mar.qTranMethod, mar.qTrnCode, mar.qVoucherID FROM BoDORDAVIOPositionTrn AS fac LEF"& _ 
                "T OUTER JOIN BoDORDAVIOPositionTrn AS mar ON fac.ParcelID = mar.ParcelID AND mar.qTrn"& _ 
                "Code = 'RC' AND mar.ReversalFlag = 0 WHERE (fac.qEventTrxID = @OldEditTrn)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OldEditTrn", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AccAmortAccre, AccCapital, AccDate, AccExpenses, AccFXGnL, AccGain, AccPre"& _ 
                "Acq, AccProceed, AccSCControl, AccSCNetProceed, AccTI, AmortYTM, BCC, BaseMaster"& _ 
                "Units, BrokerageFee, CapProcDate, ClearingFee, ContraTrade, ContractNote, CostFC"& _ 
                ", CostSC, CrossTrade, CshRollOverFlag, CshTrnAccruedValuation, CummCost, CummFV,"& _ 
                " CustCreditGL, CustCurrency, CustDebitGL, CustSettleID, CustodianCode, Custodian"& _ 
                "FeeCC, CustodianFeeFC, DealerKeyInBy, DealerKeyInDate, ExFaceValue, ExchgRateSF,"& _ 
                " GSTRevCharge, KeyInBy, KeyInDate, LCD, MarriedDeal, MasterBuyID, MaturityDate, "& _ 
                "NCD, OtherFee, ParcelAveFlag, ParcelID, PayDate, PaymentEntity, ProcessDate, Pur"& _ 
                "chaseDate, Remarks, RevDate, ReversalFlag, SCGrossProceed, SCNetProceed, SalesTa"& _ 
                "x, SettCurrency, SettFlag, SettleGroup, SettleID, ShortSellStatus, StampDuty, Tr"& _ 
                "adeDate, TranAmortAccre, TranBuyCapital, TranExpenses, TranFXGnL, TranGains, Tra"& _ 
                "nIncome, TranPreAcq, TranPrice, TranProceed, TranSCControl, TranYTM, TransactionL"& _ 
                "evy, TrialBalanceRef, UnitFaceValue, VAT, VATF, ValueDate, WSPrice, WSProfit, WS"& _ 
                "SettledValue, WSYTM, ZeroRatePriceOK, fTranRefPrice, qAssetAccType, qBankAccNo, "& _ 
                "qCDSAcc, qCPCode, qEventTrxID, qEvtDeclareID, qFundCode, qInvType, qMasterID, qP"& _ 
                "roductType, qStockCode, qTranMethod, qTrnCode, qVoucherID FROM BoDORDAVIOPositionTrn "& _ 
                "WHERE (ParcelID = @FacID) AND (ReversalFlag = 0) AND (qTrnCode = 'RC') AND (Trad"& _ 
                "eDate < MaturityDate)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FacID", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AccAmortAccre, AccCapital, AccDate, AccExpenses, AccFXGnL, AccGain, AccPre"& _ 
                "Acq, AccProceed, AccSCControl, AccSCNetProceed, AccTI, AmortYTM, BCC, BaseMaster"& _ 
                "Units, BrokerageFee, CapProcDate, ClearingFee, ContraTrade, ContractNote, CostFC"& _ 
                ", CostSC, CrossTrade, CshRollOverFlag, CshTrnAccruedValuation, CummCost, CummFV,"& _ 
                " CustCreditGL, CustCurrency, CustDebitGL, CustSettleID, CustodianCode, Custodian"& _ 
                "FeeCC, CustodianFeeFC, DealerKeyInBy, DealerKeyInDate, ExFaceValue, ExchgRateSF,"& _ 
                " GSTRevCharge, KeyInBy, KeyInDate, LCD, MarriedDeal, MasterBuyID, MaturityDate, "& _ 
                "NCD, OtherFee, ParcelAveFlag, ParcelID, PayDate, PaymentEntity, ProcessDate, Pur"& _ 
                "chaseDate, Remarks, RevDate, ReversalFlag, SCGrossProceed, SCNetProceed, SalesTa"& _ 
                "x, SettCurrency, SettFlag, SettleGroup, SettleID, ShortSellStatus, StampDuty, Tr"& _ 
                "adeDate, TranAmortAccre, TranBuyCapital, TranExpenses, TranFXGnL, TranGains, Tra"& _ 
                "nIncome, TranPreAcq, TranPrice, TranProceed, TranSCControl, TranYTM, TransactionL"& _ 
                "evy, TrialBalanceRef, UnitFaceValue, VAT, VATF, ValueDate, WSPrice, WSProfit, WS"& _ 
                "SettledValue, WSYTM, ZeroRatePriceOK, fTranRefPrice, qAssetAccType, qBankAccNo, "& _ 
                "qCDSAcc, qCPCode, qEventTrxID, qEvtDeclareID, qFundCode, qInvType, qMasterID, qP"& _ 
                "roductType, qStockCode, qTranMethod, qTrnCode, qVoucherID FROM BoDORDAVIOPositionTrn "& _ 
                "WHERE (ParcelID = @FacID) AND (ReversalFlag = 0) AND (qTrnCode = 'RC') AND (Trad"& _ 
                "eDate = MaturityDate)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FacID", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AccAmortAccre, AccCapital, AccDate, AccExpenses, AccFXGnL, AccGain, AccPre"& _ 
                "Acq, AccProceed, AccSCControl, AccSCNetProceed, AccTI, AmortYTM, BCC, BaseMaster"& _ 
                "Units, BrokerageFee, CapProcDate, ClearingFee, ContraTrade, ContractNote, CostFC"& _ 
                ", CostSC, CrossTrade, CshRollOverFlag, CshTrnAccruedValuation, CummCost, CummFV,"& _ 
                " CustCreditGL, CustCurrency, CustDebitGL, CustSettleID, CustodianCode, Custodian"& _ 
                "FeeCC, CustodianFeeFC, DealerKeyInBy, DealerKeyInDate, ExFaceValue, ExchgRateSF,"& _ 
                " GSTRevCharge, KeyInBy, KeyInDate, LCD, MarriedDeal, MasterBuyID, MaturityDate, "& _ 
                "NCD, OtherFee, ParcelAveFlag, ParcelID, PayDate, PaymentEntity, ProcessDate, Pur"& _ 
                "chaseDate, Remarks, RevDate, ReversalFlag, SCGrossProceed, SCNetProceed, SalesTa"& _ 
                "x, SettCurrency, SettFlag, SettleGroup, SettleID, ShortSellStatus, StampDuty, Tr"& _ 
                "adeDate, TranAmortAccre, TranBuyCapital, TranExpenses, TranFXGnL, TranGains, Tra"& _ 
                "nIncome, TranPreAcq, TranPrice, TranProceed, TranSCControl, TranYTM, TransactionL"& _ 
                "evy, TrialBalanceRef, UnitFaceValue, VAT, VATF, ValueDate, WSPrice, WSProfit, WS"& _ 
                "SettledValue, WSYTM, ZeroRatePriceOK, fTranRefPrice, qAssetAccType, qBankAccNo, "& _ 
                "qCDSAcc, qCPCode, qEventTrxID, qEvtDeclareID, qFundCode, qInvType, qMasterID, qP"& _ 
                "roductType, qStockCode, qTranMethod, qTrnCode, qVoucherID FROM BoDORDAVIOPositionTrn "& _ 
                "WHERE (ParcelID = @FacID) AND (ReversalFlag = 0) AND (qTrnCode IN ('RE', 'RF'))"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FacID", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Function GetData() As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable = New Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetBBBCByParcelID(ByVal ParcelID As String) As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParcelID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ParcelID,String)
            End If
            Dim dataTable As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable = New Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetDataByqEventTrxID(ByVal TranID As String) As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (TranID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TranID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TranID,String)
            End If
            Dim dataTable As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable = New Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetMarginByEditqEventTrxID(ByVal OldEditTrn As String) As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (OldEditTrn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OldEditTrn")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(OldEditTrn,String)
            End If
            Dim dataTable As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable = New Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetMarginByqFacilityID(ByVal FacID As String) As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (FacID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FacID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FacID,String)
            End If
            Dim dataTable As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable = New Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetMatureMarginByqFacilityID(ByVal FacID As String) As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (FacID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FacID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FacID,String)
            End If
            Dim dataTable As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable = New Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetRRTrnByqFacilityID(ByVal FacID As String) As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (FacID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FacID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FacID,String)
            End If
            Dim dataTable As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable = New Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Update(ByVal dataTable As Global.RiskkSvc.DsProCshBo.BoDORDAVIOPositionTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Update(ByVal dataSet As Global.RiskkSvc.DsProCshBo) As Integer
            Return Me.Adapter.Update(dataSet, "BoDORDAVIOPositionTrn")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
