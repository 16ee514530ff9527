' Declares two WCF service contracts that exchange typed DataTables from the imported dataset
' classes. The first covers position transactions selected by broker BIC, trade date and cycle,
' stock and fund code mapping tables, reconciliation upload tables and a matched-trade report. The
' second reads inbound status and response messages from a path, builds outbound and cancellation
' messages as OmgeoAdapter types, and reads and writes equity trades, bond trades and a log table.
' Both contracts carry ExceptionShielding, and every operation declares ServiceFault as its fault
' type. Any change to a name, parameter or type here changes the wire contract, so client proxies
' must be regenerated.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports RiskkSvc.DsProGenFo
Imports RiskkSvc.dsSDFSystem
Imports RiskkSvc.dsProBndFo

Namespace RiskkSvc
    ''' <summary>
    ''' ExceptionShielding from the Enterprise Library WCF integration runs an exception-handling
    ''' policy over every operation of this contract, so implementation exceptions reach clients as
    ''' faults rather than raw exceptions. An operation added here needs the same
    ''' FaultContract(ServiceFault) line for a shielded fault to arrive as a typed fault the client
    ''' can catch.
    ''' </summary>
    <ServiceContract()>
    <ExceptionShielding()>
    Public Interface IMatchingEngineService

#Region "FoPRILEDORPositionTrn"
        ''' <summary>
        ''' The whole typed table travels in one request message, so the number of rows a client can
        ''' send at once is bounded by the binding's message size limits.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateFoPRILEDORPositionTrn(ByVal v_DT As FoPRILEDORPositionTrnDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORPositionTrn() As FoPRILEDORPositionTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORPositionTrnByNotMatch(ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable

        ''' <summary>
        ''' WCF binds parameters by their names in the message body, so renaming any of these six
        ''' breaks existing clients even when the order and types stay the same.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORPositionTrnByMatchTrade(ByVal v_sBrokerBIC As String,
                                                 ByVal v_sClientBIC As String,
                                                 ByVal v_sStockCode As String,
                                                 ByVal v_sTrnCode As String,
                                                 ByVal v_sFundCode As String,
                                                 ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable
        ''' <summary>
        ''' Neither delete returns a value; a caller learns of a failure only through a
        ''' ServiceFault.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DeleteFoPRILEDORPositionTrnByBrokerBIC(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DeleteFoPRILEDORPositionTrnByUnMatched(ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORPositionTrnByBIC_Date_Cycle(ByVal v_sBrokerBIC As String,
                                                     ByVal v_dtTradeDate As Date,
                                                     ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORPositionTrnByCTMID(ByVal v_sCTMID As String) As FoPRILEDORPositionTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORPositionTrnByMatchedTrade_Cycle(ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable

        ''' <summary>
        ''' This takes the same three keys as GetFoPRILEDORPositionTrnByBIC_Date_Cycle. WCF
        ''' identifies operations by name, not by signature, so an overload of one name would be
        ''' rejected when the contract loads; each variant needs its own name.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORPositionTrnByBrokerBIC_TradeDate_All(ByVal v_sBrokerBIC As String,
                                                              ByVal v_dtTradeDate As Date,
                                                              ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable

        ''' <summary>
        ''' Both arguments are Strings, reference first and CTM id second, so the compiler cannot
        ''' catch them being swapped at a call site.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateRefNumber(ByVal v_sRefNumber As String, ByVal v_sqCTMID As String)
#End Region

#Region "FoPRILEDORMapStockPdf"
        ''' <summary>
        ''' Returns a single String rather than a table; a caller that also needs the source type or
        ''' key-in fields must use the table-returning queries in this region.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetStockLocalCodeByExtCode(ByVal v_sExtCode As String) As String

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetExtCodeByLocalCodeAndSourceType(ByVal v_sLocalCode As String, ByVal v_sSourceType As String) As String


        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapStockPdf() As FoPRILEDORMapStockPdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapStockByExtCode(ByVal v_sExtCode As String) As FoPRILEDORMapStockPdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapStockBySourceType(ByVal v_sSourceType As String) As FoPRILEDORMapStockPdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapStockByLocalCode(ByVal v_sLocalCode As String) As FoPRILEDORMapStockPdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateFoPRILEDORMapStockPdf(ByVal DT As FoPRILEDORMapStockPdfDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DeleteFoPRILEDORMapStockByExtCode(ByVal v_sExtCode As String)

        ''' <summary>
        ''' The key-in date is passed as a Date even though its name carries the s prefix that other
        ''' String parameters use.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub InsertFoPRILEDORMapStock(ByVal v_sExtCode As String, ByVal v_sLocalCode As String, ByVal v_sSourceType As String, ByVal v_sKeyInDate As Date, ByVal v_sKeyInBy As String)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetNorrotorCashMappingCode() As FoPRILEDORMapStockPdfDataTable
#End Region

#Region "FoPRILEDORMapFundPdf"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFundLocalCodeByExtCode(ByVal v_sExtCode As String) As String

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapFundPdf() As FoPRILEDORMapFundPdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapFundPdfByExtCode(ByVal v_sExtCode As String) As FoPRILEDORMapFundPdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateFoPRILEDORMapFundPdf(ByVal DT As FoPRILEDORMapFundPdfDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapFundPdfByLocalCode(ByVal v_sLocalCode As String) As FoPRILEDORMapFundPdfDataTable

        ''' <summary>
        ''' The parameter is an untyped System.Data.DataTable, so the contract fixes no columns;
        ''' client and implementation must agree on the layout themselves, and the Boolean result is
        ''' the only success signal apart from a fault.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UploadFoPRILEDORMapFundandStock(ByVal v_sDT As System.Data.DataTable, ByVal v_sUser As String) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapFundPdfBySourceType_LocalCode(ByVal v_sSourceType As String, ByVal v_sLocalCode As String) As FoPRILEDORMapFundPdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoPRILEDORMapFundPdfBySourceType_ExtCode(ByVal v_sSourceType As String, ByVal v_sExtCode As String) As FoPRILEDORMapFundPdfDataTable
#End Region

#Region "DORDAVIO Reconciliation"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetPortHoldingMatchByCP(ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_sFundCode As String) As dsProGenBo.spGetPortHoldingMatchDataTable

        ''' <summary>
        ''' DeleteAllExtRec, like DeleteAll below, takes no parameters, so nothing in the call
        ''' narrows which rows it affects.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DeleteAllExtRec()

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdatePHMExtRec(ByVal v_DT As dsProGenBo.BoAAAPHMTempTrnDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetPHMSettLegByCPCode(ByVal v_sCPCode As String) As pBoAAAPHMSettLegSelectByCPCodeDataTable

        ''' <summary>
        ''' Unlike the other updates in this region, this one takes the CP code alongside its table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdatePHMSettLeg(ByVal v_sCPCode As String, ByVal v_DT As BoAAAPHMSettleLegSdfDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdatePHMTrn(ByVal v_DT As dsProGenBo.BoAAAPHMTrnDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DeleteAll()

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetDataByCPCode(ByVal v_sCPCode As String) As dsProGenBo.BoAAAPHMExcelColDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdatePHMExcelCol(ByVal v_DT As dsProGenBo.BoAAAPHMExcelColDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetPHMExcelCol() As dsProGenBo.BoAAAPHMExcelColDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetPHMTable() As dsProGenBo.BoAAAPHMTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetMapDataBySourceID(ByVal v_sSourceID As String) As FoDORDAVIOUploadMapSdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateUploadMap(ByVal v_DT As FoDORDAVIOUploadMapSdfDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSourceIDTable() As FoDORDAVIOUploadSourceIDSdfDataTable

#End Region

#Region "Matching"
        ''' <summary>
        ''' The cycle comes before the trade date here, the reverse of the order used by the
        ''' position queries above.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function PRILEDORMatchedTradeReport(ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date) As PRILEDORMatchedTradeRptDataTable
#End Region
    End Interface


    ''' <summary>
    ''' This is a separate contract, so it can be exposed on its own endpoint. It is shielded in the
    ''' same way as IMatchingEngineService.
    ''' </summary>
    <ServiceContract()>
    <ExceptionShielding()>
    Public Interface IOmgeoService

        ''' <summary>
        ''' The result is serialized before the reply is sent, so any lazy enumeration in the
        ''' implementation runs to completion on the server and the client receives a finished
        ''' collection.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ReadInboundStatusMessages(path As String) As IEnumerable(Of OmgeoAdapter.OmgeoInboundStatus)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ReadResponseMessages(path As String) As IEnumerable(Of OmgeoAdapter.OmgeoResponse)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function IsSystemReady() As Boolean

        ''' <summary>
        ''' Thirty positional parameters, many of them adjacent Doubles such as the commission, tax
        ''' and amount fields, so swapped arguments compile silently. The enum parameters from
        ''' OmgeoAdapter travel by member name, so renaming or removing an enum member changes the
        ''' contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function CreateOutBandMessage(ByVal masterReference As String, ByVal clientAllocationReference As String, ByVal quantityOfBlock As Double, ByVal qCPCode As String, ByVal executingBroker As String, ByVal clientBIC As String, ByVal tradeDateTime As Date, ByVal buySellIndicator As OmgeoAdapter.BuySell, ByVal dealPrice As Double, ByVal securityIdentifier As String, ByVal settlementDate As Date, ByVal tradeCurrencyCode As String, ByVal totalTradeAmount As Double, ByVal totalBlockCommission As Double, ByVal settlementInstructionsSourceIndicator As OmgeoAdapter.SettlementInstructionsSourceTypes, ByVal accountNumber As String, ByVal allocationQuantity As Double, ByVal allocationNetAmount As Double, ByVal totalAllocationCommission As Double, ByVal allocationGrossAmount As Double, ByVal transactionTaxes As Double, ByVal localTaxes As Double, ByVal accrInt As Double, ByVal securityIdCode As String, ByVal functionOfMessage As OmgeoAdapter.FunctionOfMessage, ByVal version As Double, ByVal GSTCharges As Double, ByVal OtherFees As Double, ByVal securityTypeIndicator As OmgeoAdapter.TradeType, ByVal maturityDate As Date) As OmgeoAdapter.Omgeo

        ''' <summary>
        ''' Equity and bond trades follow the same pattern: read by an OmgeoFlag string, then
        ''' written back as a whole table through an update that returns an Integer.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetEquityTrades(ByVal OmgeoFlag As String) As DsProEqtFo.FoEqtPositionTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateEquityTrades(ByVal v_dtTable As DsProEqtFo.FoEqtPositionTrnDataTable) As Integer

        ''' <summary>
        ''' The four reference parameters have the same names as the 1st, 2nd, 5th and 6th
        ''' parameters of CreateOutBandMessage, so a cancellation is built from the same references
        ''' used for the original message.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function SubmitCancellationMessage(ByVal masterReference As String,
                                           ByVal clientAllocationReference As String,
                                           ByVal executingBroker As String,
                                           ByVal clientBIC As String, ByVal cancellationIndicator As Boolean) As OmgeoAdapter.Omgeo

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBondTrades(ByVal OmgeoFlag As String) As FoBndPositionTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateBondTrades(ByVal v_dtTable As FoBndPositionTrnDataTable) As Integer

        ''' <summary>
        ''' The log table is written as a whole and read back filtered by an allocation reference
        ''' string.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateOmegoLog(ByVal v_dtTable As dsOmegoAdapter.FoDORDAVIOOmgeoDataTable) As Integer

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetOmgeoLogs(ByVal v_sAllocationReference As String) As dsOmegoAdapter.FoDORDAVIOOmgeoDataTable

        ''' <summary>
        ''' r_bOrderSent is ByRef, so WCF returns its final value in the reply, and the client proxy
        ''' exposes it ByRef as well. The Boolean return value and r_bOrderSent are two separate
        ''' results. The List(Of String) is sent as a serialized collection, so changes the service
        ''' makes to the list are not seen by the caller.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBlockReferences(ByVal v_sBlockReference As List(Of String),
                                    ByVal v_sTradeType As String,
                                    ByVal v_sMachineName As String,
                                    ByRef r_bOrderSent As Boolean,
                                    ByVal v_FunctionMessage As String) As Boolean

        ''' <summary>
        ''' This operation is not marked IsOneWay, so the client blocks until the service finishes
        ''' reading. Unlike ReadInboundStatusMessages, it takes no path and returns nothing, so a
        ''' caller learns of a failure only through a fault.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub ReadAllInboundMessages()

    End Interface

End Namespace
