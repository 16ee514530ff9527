' Declares the WCF contract through which clients work with cash holdings, placements, maturities,
' reservations, bank details, bank charges, reversals, margins and facilities on the service side.
' Every operation is request-reply and declares ServiceFault as its fault. The interface-level
' shielding attribute turns exceptions thrown by the implementation into faults under the
' configured Enterprise Library policy. Data travels as typed DataTables from the DsProGenBo,
' DsProCshBo and DsProCshFo datasets. Several read operations return the same table type that a
' later save, edit, update or upload operation accepts, so a client can fetch rows, change them
' and send them back. ByRef parameters travel in both the request and the reply, so after the call
' the caller's variable holds the service's value.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Namespace RiskkSvc
''' <summary>
''' ServiceContract makes the interface a WCF endpoint contract, and only members marked
''' OperationContract can be called remotely. ExceptionShielding keeps the server's raw exception
''' from crossing the wire, so clients receive a fault produced by the shielding policy instead.
''' </summary>
<ServiceContract(), ExceptionShielding()>
Public Interface ICashService

    ' Added on 20101110 for Hedge Funds

    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function GetCashHoldingByStockCode(ByVal v_sStocCode As String) _
    As DsProGenBo.v_BoDORDAVIOPositionMstHstDataTable

    ''' <summary>
    ''' Four independent filters go to the service: cycle, maturity date, fund and stock. The result
    ''' is a DsProGenBo table, so clients need that dataset's type to read it even though the other
    ''' cash maturity downloads use DsProCshBo.
    ''' </summary>
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal v_iCycle As Integer, ByVal v_MaturityDate As DateTime, ByVal v_sFund As String, ByVal v_sStock As String) _
    As DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable


    ''' <summary>
    ''' The proposal table is ByRef, so WCF serializes it in the request and again in the reply, and
    ''' the Boolean comes back alongside it. Deserialization builds a new table instance, so a
    ''' caller that keeps a reference to its old table object will not see rows the service added or
    ''' changed.
    ''' </summary>
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function ExecuteProposeDeal(ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean

    ''''ExecuteUpliftProcess
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function executeUpliftProcess(ByVal v_sTrnCode As String, _
                ByVal v_sUpliftCshID As String, _
    ByVal v_sStockCode As String, _
    ByVal v_dbRate As Double, _
    ByVal v_dbUnitFaceValue As Double, _
    ByVal v_bManAccDate As Boolean, _
    ByVal v_dtAccDate As Date, _
    ByVal v_dtTradeDate As Date, _
    ByVal v_dtMaturityDate As Date, _
    ByVal v_sCPCode As String, _
    ByVal v_iCycle As Integer, _
    ByVal v_sFundcode As String, _
    ByVal VarsCustodian As String, _
    ByVal v_sSourceBankAccNo As String, _
    ByVal v_sSettCcy As String, _
    ByVal v_dbCostFC As Double, _
    ByVal v_dbCostSC As Double, _
    ByVal v_dbGrossProceed As Double, _
    ByVal v_dbExchRateSF As Double, _
    ByVal v_dbNetProceed As Double, _
    ByVal v_dbMstCostFC As Double, _
    ByVal v_sRemarks As String, _
    ByVal v_dbIntReceive As Double, _
    ByVal v_sTransfer As Boolean, _
    ByVal v_sFundCodeTransfer As String, _
    ByVal v_sCPCodeTransfer As String, _
    ByVal v_sSourceBankAccNoTransfer As String, _
    ByVal v_dtAccDateTransfer As Date, _
    ByVal v_sTrnIDCapital As String, _
    ByVal v_sKeyInBy As String, _
    ByVal v_dtDealerKeyInDate As DateTime, _
    ByRef r_sErrMesg As String) As Boolean


    ''''ExecuteQuickCashAdjustment
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
    Function executeQuickCashAdjustment(ByVal v_sqMasterID As String, _
                        ByVal v_dbRate As Double, _
                        ByVal v_dtAccDate As Date, _
                        ByVal v_dtMaturityDate As Date, _
                        ByRef r_sErrMesg As String) As Boolean
    ''' Added on 20110330 for Geneva Transaction
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function GetCashFlowTrnByBizDateNStockCurr(ByVal v_sStockCurr As String, _
                                               ByVal v_dtBizDate As Date, _
                                               ByVal v_iCycle As Integer, _
                                                ByVal sFundCode As String, _
                                                ByVal v_sCurrentCompanyID As String) _
    As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable

    ''' <summary>
    ''' Only a cash ID string and an integer settlement leg cross the wire, so the service has to
    ''' locate the cash-flow row itself. The contract puts no range on the leg value.
    ''' </summary>
    <OperationContract(), _
                FaultContract(GetType(ServiceFault))> _
    Function UpdateCashFlowTrn(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer) As Boolean

    ''' <summary>
    ''' Returns the bank-detail table type that SaveFundBankDetail and SaveCapTrn both accept, so
    ''' rows read here for one fund and currency can be edited and passed back.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function GetFoCshBankDetail(ByVal v_sFundCode As String, ByVal v_sCurrency As String) As DsProCshFo._FoCshBankDetailDataTable

    ''' <summary>
    ''' The table is ByRef, so the service's version of the rows returns to the caller. Fund and
    ''' currency travel as separate arguments beside the rows.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function SaveFundBankDetail(ByRef r_DTFundBankTrn As DsProCshFo._FoCshBankDetailDataTable, _
                                ByVal v_sFundCode As String, _
                                ByVal v_sCurrencyCode As String) As Boolean

    ''' <summary>
    ''' Capital transactions reuse the bank-detail table type rather than a table of their own, and
    ''' the ByRef table comes back to the caller after the call.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function SaveCapTrn(ByRef r_DTCAPTrn As DsProCshFo._FoCshBankDetailDataTable) As Boolean


    ''' <summary>
    ''' ListCashReservationTrn and AddBatchCashReservation use the same reservation table type, and
    ''' UpdateCshReserveTrn takes it.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
   Function GetCshReserveTrnByReserveID(ByVal v_sReserveID As String) As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable

    ''' <summary>
    ''' This is a Sub with a ByVal table, so the client gets no result and no updated rows back,
    ''' only a fault if the call fails. Any keys or values the service assigns stay on the server.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
   Sub UpdateCshReserveTrn(ByVal v_DT As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable)

    ''' <summary>
    ''' As a Sub, the only sign of success is the absence of a fault.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Sub UpdateMasterRatioFlagForProposeDeal(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)

    ''' <summary>
    ''' The business and history dates are declared as Date, which in VB is the same System.DateTime
    ''' type as the maturity date. The three dates therefore differ only by name, and any time part
    ''' is sent with each of them.
    ''' </summary>
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function DownloadMaturity(ByVal v_CompanyID As String, _
                                       ByVal v_MaturityDate As DateTime, _
                                       ByVal v_dtBizDate As Date, _
                                       ByVal v_dtHistoryDate As Date, _
                                       ByVal v_CPCode As String, _
                                       ByVal v_Fund As String, _
                                       ByVal v_Trustee As String, _
                                       ByVal v_sUser As String) _
                          As DsProCshBo.pBoCshDownloadMaturityDataTable

    ''' <summary>
    ''' Unlike the other Download operations, which return DsProCshBo tables, this one returns a
    ''' DsProGenBo position-history table selected by company, maturity date and currency.
    ''' </summary>
    <OperationContract(), _
  FaultContract(GetType(ServiceFault))> _
    Function DownloadMaturityProposeDeal(ByVal v_CompanyID As String, _
                    ByVal v_MaturityDate As DateTime, _
                    ByVal v_CurrencyCode As String) _
           As DsProGenBo.pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDealDataTable

    ''' <summary>
    ''' The omnibus variant takes only company, maturity date, CP code and fund. It has no business
    ''' date, history date or user.
    ''' </summary>
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function DownloadOmnibusMaturity(ByVal v_CompanyID As String, _
                                       ByVal v_MaturityDate As DateTime, _
                                       ByVal v_CPCode As String, _
                                       ByVal v_Fund As String) _
                          As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable

    ''' <summary>
    ''' Like DownloadMaturity and DownloadPlacement, it takes a user string, but unlike them it
    ''' takes no CP code.
    ''' </summary>
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function DownloadAllSettledMaturity(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String) _
                          As DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable

    ''' <summary>
    ''' Takes no parameters, so the caller cannot narrow the result. The whole selected table is
    ''' serialized into one reply, which must fit within the binding's maximum received message
    ''' size.
    ''' </summary>
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function GetAllFoCash() _
    As DsProCshFo.FoCshPositionTrnDataTable

    ''' <summary>
    ''' OmnibusFlag is an Integer rather than a Boolean, so the contract allows values other than
    ''' zero and one. The returned position table is the same type that GetAllFoCash returns and
    ''' EditPlacement accepts.
    ''' </summary>
    <OperationContract(), _
            FaultContract(GetType(ServiceFault))> _
    Function DownloadPlacement(ByVal v_CompanyID As String, ByVal v_PlaceDate As DateTime, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String) _
                 As DsProCshFo.FoCshPositionTrnDataTable

    ''' <summary>
    ''' Removes a record by ID alone. CancelTradeFoCshPositionTrnByID takes the same ID and also
    ''' carries who keyed the cancel and when.
    ''' </summary>
    <OperationContract(), _
            FaultContract(GetType(ServiceFault))> _
    Function DeleteFoCshPositionTrnByID(ByVal v_CashTrnID As String) As Boolean

    ''' <summary>
    ''' The key-in user and time are both supplied by the caller as arguments.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function CancelTradeFoCshPositionTrnByID(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As DateTime) As Boolean

    ''' <summary>
    ''' The table is ByVal, so changes the service applies to its rows are not returned; only the
    ''' Boolean comes back.
    ''' </summary>
    <OperationContract(), _
                 FaultContract(GetType(ServiceFault))> _
    Function EditPlacement(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean

    ''' <summary>
    ''' The maturity date is Nullable, so a caller may send Nothing for it. GetOmnibusFundsList
    ''' takes the same three parameters but returns a different table type.
    ''' </summary>
    <OperationContract(), _
   FaultContract(GetType(ServiceFault))> _
    Function GetOmnibusGroupingList(ByVal v_CompanyID As String, _
                                    ByVal v_MaturityDate As Nullable(Of DateTime), _
                                    ByVal v_Custodian As String) _
          As DsProCshBo.pBoCshOmnibusGroupSelectDataTable

    <OperationContract(), _
   FaultContract(GetType(ServiceFault))> _
    Function GetOmnibusFundsList(ByVal v_CompanyID As String, _
                            ByVal v_MaturityDate As Nullable(Of DateTime), _
                            ByVal v_Custodian As String) _
            As DsProCshBo.pBoCshOmnibusFundsSelectDataTable

    ''' <summary>
    ''' The placement transaction ID is the only key. The two Boolean flags are sent independently,
    ''' so all four combinations are valid inputs to the contract.
    ''' </summary>
    <OperationContract(), _
   FaultContract(GetType(ServiceFault))> _
    Function ReverseCashMultipleEvent(ByVal v_sTranIDPlacement As String, _
                                      ByVal v_bBackAccDatePlace As Boolean, _
                                      ByVal v_bBackAccDateMature As Boolean) As Boolean

    ''' <summary>
    ''' This is the single-record form of AddBatchCashReservation. The update mode and reserve ID
    ''' are plain strings, so the contract does not restrict which modes a caller sends.
    ''' </summary>
    <OperationContract(), _
   FaultContract(GetType(ServiceFault))> _
    Function AddCashReservation(ByVal v_sFundCode As String, _
                                ByVal v_sCurr As String, _
                                ByVal v_dtReserveStartDate As Date, _
                                ByVal v_dtReserveEndDate As Date, _
                                ByVal v_sRemarks As String, _
                                ByVal v_dbAmount As Double, _
                                ByVal v_sUpdateMode As String, _
                                ByVal v_sReserveID As String) As Boolean

    ''' <summary>
    ''' Takes the reservation table type that GetCshReserveTrnByReserveID and ListCashReservationTrn
    ''' return.
    ''' </summary>
    <OperationContract(), _
        FaultContract(GetType(ServiceFault))> _
    Function AddBatchCashReservation(ByVal DTCashReserve As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable) As Boolean

    <OperationContract(), _
  FaultContract(GetType(ServiceFault))> _
    Function ListCashReservationTrn(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date) As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable

    ''' <summary>
    ''' Returns the table type that UploadBankChargestoMJ takes. The two operations share the settle
    ''' date, global currency, transaction code and company ID arguments, so a caller can post the
    ''' computed rows back with the same values it used to request them.
    ''' </summary>
    <OperationContract(), _
            FaultContract(GetType(ServiceFault))> _
    Function GetBankCharges(ByVal v_sTrnCode As String, _
                            ByVal v_dtSettleDate As DateTime, _
                            ByVal v_sGlobalCurr As String, _
                            ByVal v_dDFBankCharges As Double, _
                            ByVal v_dMaxAmount As Double, _
                            ByVal v_sCO_ID As String) _
    As DsProCshBo.sp_CalcBankChargesDataTable

    ''' <summary>
    ''' The settle date is declared as Date here and as DateTime in GetBankCharges; both are
    ''' System.DateTime in VB, so the same value passes unchanged.
    ''' </summary>
    <OperationContract(), _
  FaultContract(GetType(ServiceFault))> _
    Function UploadBankChargestoMJ(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, _
                                    ByVal v_dtSettleDate As Date, _
                                    ByVal v_sCompanyID As String, _
                                    ByVal v_sGlobalCurr As String, _
                                    ByVal v_sTrnCode As String) As Boolean

    ''' <summary>
    ''' Takes fund code and trade date like GetFRXTrnListing, but returns the position-history table
    ''' instead of the position transaction table.
    ''' </summary>
    <OperationContract(), _
     FaultContract(GetType(ServiceFault))> _
Function GetCashCurrentHoldingByFundNTradeDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

    <OperationContract(), _
    FaultContract(GetType(ServiceFault))> _
Function GetFRXTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

    ''' <summary>
    ''' The table is an untyped System.Data.DataTable, and WCF can only serialize a DataTable whose
    ''' TableName is set, so callers must name it before sending. The reversal accounting date and
    ''' the reversal date are separate arguments.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function ReverseFRXEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date) As Boolean

    ''' <summary>
    ''' Takes both a transaction ID and a facility ID, plus the same pair of independent Boolean
    ''' flags as ReverseCashMultipleEvent.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function ReverseReverseRepoRecord(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean

    ''' <summary>
    ''' The table is ByRef despite its v_ prefix, so the caller receives the service's version in
    ''' the reply. Because it is an untyped DataTable, it needs a TableName to serialize in either
    ''' direction.
    ''' </summary>
    <OperationContract(), _
           FaultContract(GetType(ServiceFault))> _
    Function ReverseRepoCreateBBBC(ByRef v_sDTCol As System.Data.DataTable, _
                                   ByVal v_sqFundCode As String, _
                                   ByVal v_sPlaceDate As Date, _
                                   ByVal v_sMaturityDate As Date) As Boolean

    ' Added on 20111114 for Margin Placement
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function GetMarginByEditqEventTrxID(ByVal v_qTrnID As String) As DsProCshBo.BoDORDAVIOPositionTrnDataTable

    ''' <summary>
    ''' Looks up by two keys, a transaction ID and a master ID, and returns a DsProGenBo table.
    ''' GetMarginByEditqEventTrxID returns the DsProCshBo table with the same row type name.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function GetPositionTrnByqTrnCodeqMasterID(ByVal v_qTrnID As String, ByVal v_qMasterID As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

    ''' <summary>
    ''' For a facility ID, returns a manual journal table rather than a position table.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function GetMarginByqFacilityID(ByVal v_qFacID As String) As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable

    ''' <summary>
    ''' Reverses by event ID. ReverseMarginByFacilityID works from a facility ID instead.
    ''' </summary>
    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function ReverseMargin(ByVal v_EventID As String) As Boolean

    <OperationContract(), _
               FaultContract(GetType(ServiceFault))> _
    Function ReverseMarginByFacilityID(ByVal v_qFacilityID As String) As Boolean


    'Added on 20111212 for Revaluation Maturity By Batch
    <OperationContract(), _
                  FaultContract(GetType(ServiceFault))> _
    Function GetUpliftmentListing(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date) As DsProCshBo.BoDORDAVIOPositionMstHstDataTable

    'Added on 20111212 for Revaluation Uplift
    <OperationContract(), _
              FaultContract(GetType(ServiceFault))> _
    Function GetTransactionbyqEventTrxID(ByVal v_sqEventTrxID As String) As DsProCshBo.BoDORDAVIOPositionTrnDataTable

    ''' <summary>
    ''' A Sub taking, ByVal, the facility table type that GetFacilitybyFacilityID returns. Nothing
    ''' but a possible fault comes back.
    ''' </summary>
    <OperationContract(), _
             FaultContract(GetType(ServiceFault))> _
    Sub UpdateFacilityTrn(ByVal v_DT As DsProCshBo.BoCshFacilityTrnDataTable)

    <OperationContract(), _
           FaultContract(GetType(ServiceFault))> _
    Function GetFacilitybyFacilityID(ByVal v_sqFacilityID As String) As DsProCshBo.BoCshFacilityTrnDataTable

    ' Added on 20130222 for Norrotor
    <OperationContract(), _
          FaultContract(GetType(ServiceFault))> _
    Function GetCshMaturityForNorrotor(ByVal v_sFundCode As String, _
                                     ByVal v_sCPCode As String, _
                                     ByVal v_sTradeDate As Date, _
                                     ByVal v_sMaturityDate As Date, _
                                     ByVal v_sUnitFaceValue As Double, _
                                     ByVal v_sInterestRate As Double, _
                                     ByVal v_sCurrency As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable


    ''' <summary>
    ''' Unlike GetCshMaturityForNorrotor, it takes no currency and returns the position-history
    ''' table rather than the position transaction table. Its unit face value and rate arrive as
    ''' Doubles.
    ''' </summary>
    <OperationContract(), _
          FaultContract(GetType(ServiceFault))> _
    Function GetCshHoldingForNorrotor(ByVal v_sFundCode As String, _
                                   ByVal v_sCPCode As String, _
                                   ByVal v_sPurchaseDate As Date, _
                                   ByVal v_sMaturityDate As Date, _
                                   ByVal v_sUnitFaceValue As Double, _
                                   ByVal v_sRate As Double) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

    ''' <summary>
    ''' Filters by fund code, transaction code and trade date together.
    ''' </summary>
    <OperationContract(), _
       FaultContract(GetType(ServiceFault))> _
    Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable

    ''' <summary>
    ''' The caller supplies every sale term together with the event ID: sell date, rate, value date,
    ''' CP code and stock code.
    ''' </summary>
    <OperationContract(), _
       FaultContract(GetType(ServiceFault))> _
    Function SellBA(ByVal v_EventID As String, _
                    ByVal v_sSellDate As Date, _
                    ByVal v_sSellRate As Double, _
                    ByVal v_sValueDate As Date, _
                    ByVal v_sCPCode As String, _
                    ByVal v_sStockCode As String) As Boolean

End Interface
End Namespace
