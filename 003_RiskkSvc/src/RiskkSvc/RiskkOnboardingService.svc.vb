' Lets an onboarding system, over a REST service, create or refresh client funds, post capital
' transactions, trigger receipt mail and list funds. SubmitNewClientOnBoard parses the account
' JSON and looks up QFundCode to choose between insert and update. Inside one TransactionScope it
' builds the fund row, seeded by SetDefaultFundValue and backed by placeholder static data from
' CreateStaticDataIfNotExists. UpdateAmlaTables then writes principal, address, tagging and
' control-person rows. SubmitNewTransaction turns a transaction JSON into one ledger row for a
' fund code that must already exist, and rejects repeats. Every public operation except
' TestConnection logs its failures and rethrows them as HTTP 400 WebFaultExceptions carrying the
' exception message.
Imports System.ServiceModel.Web
Imports Newtonsoft.Json.Linq

Namespace RiskkSvc
''' <summary>
''' Implements the service contract. All database work goes through typed table adapters or the
''' service objects below, each of which is given its connection from RiskkCommon.GetConnection
''' before use.
''' </summary>
Public Class RestClientOnBoardingService
    Implements IRestClientOnBoardingService

    ''' <summary>
    ''' Each service instance creates its own helper objects. _SDFTranService carries every fund,
    ''' fund-group and AMLA read and write below; _SDFGeneralService is only used to send the
    ''' receipt mail.
    ''' </summary>
    Private _SDFTranService As New SDFTranService
    Private _SDFComplianceService As New SDFComplianceService
    Private _SDFGeneralService As New SDFGeneralService


    ''' <summary>
    ''' Needs no database or input. The appended server clock lets a caller confirm it reached a
    ''' live instance rather than a cached reply.
    ''' </summary>
    Public Function TestConnection() As String Implements IRestClientOnBoardingService.TestConnection
        Return "Test success - RiskkServer - " & Date.Now.ToString()

    End Function


    ''' <summary>
    ''' Delegates the whole mail job for one transaction id to the general service. The fixed
    ''' "success" string is returned only when that call returns without throwing.
    ''' </summary>
    Public Function SendEmail_CapitalInjection_Receipt(qTrnId As String) As String Implements IRestClientOnBoardingService.SendEmail_CapitalInjection_Receipt
        Try
            _SDFGeneralService.SendMailListWithNoticeAndReceipt(qTrnId)
            Return "success"
        Catch ex As Exception
            ' The transaction id goes into the log context so that a failed mail can be traced
            ' back to its transaction.
            ClassSystem.WriteExceptionLogToLocalDB(ex, "SendEmail_CapitalInjection_Receipt:" & qTrnId)
            ' Any failure, including one raised inside the mail service, reaches the caller as
            ' HTTP 400 with only the exception message, not the stack trace.
            Throw New WebFaultException(Of String)(ex.Message, Net.HttpStatusCode.BadRequest)
        End Try

    End Function


    ''' <summary>
    ''' Receive the JSON object from OnBoarding System and saved to the Static Data and the Transaction Ledger.
    ''' Default values for all static data must be defined in RISKK level
    ''' </summary>
    ''' <param name="mainAccount"></param>
    ''' <returns>The generated fundCode in SDF</returns>
    ''' <remarks></remarks>
    Public Function SubmitNewClientOnBoard(mainAccount As String) As String Implements IRestClientOnBoardingService.SubmitNewClientOnBoard
        ' The flow is: parse the JSON, decide insert or update, then do every write inside one
        ' TransactionScope. A supplied QFundCode that already exists skips fund creation and only
        ' refreshes the AMLA tables. A supplied code not yet present is used as the new fund's
        ' code. An empty or missing code gets a generated one.
        Try
            Dim isUpdate As Boolean = False
            ' Malformed JSON throws here, before any database work, and comes back to the caller
            ' as a 400 fault.
            Dim accountData As JObject = JObject.Parse(mainAccount)

            ' A missing QFundCode reads as Nothing, so IsNullOrEmpty below treats both "absent"
            ' and "" as a request for a new generated code.
            Dim fundCode As String = accountData.Value(Of String)("QFundCode")

            'Check if already exist. Perform Update instead if exists
            If Not String.IsNullOrEmpty(fundCode) Then
                ' This lookup runs before the TransactionScope is opened, so the insert-or-update
                ' decision is made outside the transaction that does the writes.
                Dim existingFunds As dsSDFTran.aaDORDAVIOFundSdfDataTable = _SDFTranService.GetFundByCode(fundCode)
                If existingFunds.Count > 0 Then
                    isUpdate = True
                End If
            End If


            ' Every write below commits together only if scope.Complete is reached. An exception
            ' anywhere in UpdateFundSdfTable or UpdateAmlaTables leaves the scope incomplete, and
            ' disposing it rolls the ambient transaction back for the connections enlisted in it.
            Using scope As New Transactions.TransactionScope
                If String.IsNullOrEmpty(fundCode) Then
                    ' Spaces are stripped from the generated running number, so, for example, "PS
                    ' 0001" would become "PS0001" before it is used as the fund code, its prefix
                    ' and its group code.
                    fundCode = RiskkUtility.RiskkRunNo(G_CompanyID, "PS").Replace(" ", "")
                End If

                'Insert Fund SDF if new
                If Not isUpdate Then
                    ' Only new funds get a fund row, static data and fund-group links. Existing
                    ' funds keep their fund row unchanged; only their AMLA data is rewritten.
                    UpdateFundSdfTable(accountData, fundCode)
                End If
                ' This runs for both new and existing funds and must follow the fund insert,
                ' because it keys every AMLA row by this fundCode.
                UpdateAmlaTables(fundCode, accountData)

                ' Must stay the last statement in the Using block: anything that can throw after
                ' Complete would still be inside the scope, but the commit is already voted.
                scope.Complete()
            End Using

            ' The returned code is the caller's only way to learn a generated fund code, and
            ' SubmitNewTransaction expects it back as its fundCode argument.
            Return fundCode
        Catch ex As Exception
            ' The Windows Application event log is written under the fixed source name, which must
            ' already be registered on the machine for WriteEntry to succeed.
            Using eventLog As New EventLog("Application")
                eventLog.Source = "RiskkOnePortFolioService"
                Dim msg As String = GenerateStringFromException(ex, "RiskkClientOnBoarding:SubmitNewClientOnBoard")
                eventLog.WriteEntry(msg, EventLogEntryType.Error)
            End Using
            ClassSystem.WriteExceptionLogToLocalDB(ex, "SubmitNewClientOnBoard")
            ' Both logs are written first, so the full stack trace stays on the server while the
            ' caller only gets ex.Message with HTTP 400.
            Throw New WebFaultException(Of String)(ex.Message, Net.HttpStatusCode.BadRequest)
        End Try
    End Function

    ''' <summary>
    ''' Receives Transaction JSON from OnBoarding system and save to Transaction Ledger
    ''' 
    ''' </summary>
    ''' <param name="transactionJson">The JSON Object for the Transaction</param>
    ''' <param name="fundCode">The FundCode in SDF, assumed to be created</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SubmitNewTransaction(transactionJson As String, fundCode As String) As String Implements IRestClientOnBoardingService.SubmitNewTransaction
        ' Builds exactly one ledger row from the JSON and the given fundCode, checks it against
        ' existing rows with the same ReferenceId, then saves it. The fund code is not checked
        ' against the fund table here, and no TransactionScope is used.
        Try
            Dim transactionData As JObject = JObject.Parse(transactionJson)


            Dim oFoDORDAVIOTransactionTrnTA As New DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnTableAdapter
            ' The adapter is given its connection explicitly; both the duplicate lookup and the
            ' final Update use this connection.
            oFoDORDAVIOTransactionTrnTA.Connection = RiskkCommon.GetConnection

            Dim FoDORDAVIOTransactionTrnDT As New DsProGenFo.FoDORDAVIOTransactionTrnDataTable
            Dim FoDORDAVIOTransactionTrnDR As DsProGenFo.FoDORDAVIOTransactionTrnRow = FoDORDAVIOTransactionTrnDT.NewFoDORDAVIOTransactionTrnRow

            ' Two running numbers are drawn per call: the temporary transaction id returned to the
            ' caller and a batch id. Both are taken before the duplicate check.
            FoDORDAVIOTransactionTrnDR.qTempTrnID = RiskkUtility.RiskkRunNo(G_CompanyID, "TID")
            FoDORDAVIOTransactionTrnDR.qBatchID = RiskkUtility.RiskkRunNo(G_CompanyID, "SEC")
            FoDORDAVIOTransactionTrnDR.qFundCode = fundCode
            ' Every transaction from this path is booked against the fixed stock code "CAP*MYR",
            ' whatever the Currency field says.
            FoDORDAVIOTransactionTrnDR.qStockCode = "CAP*MYR"
            ' Only "UP" and "UR" are mapped, and the comparison is case-sensitive. Any other code
            ' leaves qTrnCode and OtherRef unassigned on the row. A missing QTranCode reads as
            ' Nothing, so the Equals call fails and the caller gets a 400 fault.
            If transactionData.Value(Of String)("QTranCode").Equals("UP") Then
                'CR = Cash Receiving (Capital Injection) Risk categorization
                FoDORDAVIOTransactionTrnDR.qTrnCode = "CR"
                'Add Other Ref
                FoDORDAVIOTransactionTrnDR.OtherRef = transactionData.Value(Of String)("BankAccDeposit")
            ElseIf transactionData.Value(Of String)("QTranCode").Equals("UR") Then
                'CN = Cash Note (Capital Cancellation) Risk categorization
                FoDORDAVIOTransactionTrnDR.qTrnCode = "CN"
                'Add Other Ref
                FoDORDAVIOTransactionTrnDR.OtherRef = transactionData.Value(Of String)("BankAccWithdrawal")
            End If

            ' Newtonsoft returns the default value for a missing key, so an absent Amount or
            ' SalesChargeAmt reads as 0 rather than failing.
            Dim GrossAmt As Decimal = transactionData.Value(Of Decimal)("Amount")
            Dim SalesChargeAmt As Decimal = transactionData.Value(Of Decimal)("SalesChargeAmt")

            ' The row is always a cash-product entry with no counterparty ("N/A"); the ReferenceId
            ' from the JSON becomes qUniqueRef, which the duplicate check below looks up.
            FoDORDAVIOTransactionTrnDR.qTranMethod = 0
            FoDORDAVIOTransactionTrnDR.qProductType = "CSH"

            FoDORDAVIOTransactionTrnDR.qCPCode = "N/A"
            FoDORDAVIOTransactionTrnDR.qUniqueRef = transactionData.Value(Of String)("ReferenceId")
            ' G_dtDefaultDate stands in for every date this path has no value for: accounting,
            ' maturity, exercise, call, LCD and NCD dates.
            FoDORDAVIOTransactionTrnDR.AccDate = G_dtDefaultDate
            ' Trade and settlement dates are both TranDate, so a capital movement settles on the
            ' day it trades.
            FoDORDAVIOTransactionTrnDR.TradeDate = transactionData.Value(Of Date)("TranDate")
            FoDORDAVIOTransactionTrnDR.SettleDate = transactionData.Value(Of Date)("TranDate")
            FoDORDAVIOTransactionTrnDR.MaturityDate = G_dtDefaultDate

            FoDORDAVIOTransactionTrnDR.SettCurrency = transactionData.Value(Of String)("Currency")
            ' With TranPrice and ExchgRateSF fixed at 1, the face value, gross proceed and amount
            ' are all the same figure in the settlement currency.
            FoDORDAVIOTransactionTrnDR.UnitFaceValue = transactionData.Value(Of Decimal)("Amount")
            FoDORDAVIOTransactionTrnDR.TranPrice = 1.00
            FoDORDAVIOTransactionTrnDR.ExchgRateSF = 1.00
            FoDORDAVIOTransactionTrnDR.GrossProceed = GrossAmt
            ' Example: Amount 1000 and SalesChargeAmt 20 give GrossProceed 1000 and NetProceed
            ' 980. A charge sent as -20 gives NetProceed 1020.
            FoDORDAVIOTransactionTrnDR.NetProceed = GrossAmt - SalesChargeAmt

            'zero
            FoDORDAVIOTransactionTrnDR.NetProceedFC = 0
            FoDORDAVIOTransactionTrnDR.SaleCostFC = 0
            FoDORDAVIOTransactionTrnDR.SaleCostSC = 0
            FoDORDAVIOTransactionTrnDR.BuyParcelID = ""
            FoDORDAVIOTransactionTrnDR.YieldRate = 0
            FoDORDAVIOTransactionTrnDR.AccInt = 0
            FoDORDAVIOTransactionTrnDR.InterestToMaturity = 0
            FoDORDAVIOTransactionTrnDR.RolloverFlag = 0
            FoDORDAVIOTransactionTrnDR.IslamicFlag = 0
            ' The brokerage fee is stored as the absolute charge, so both 20 and -20 give
            ' ExpBrokerageFee 20, whatever sign NetProceed used.
            FoDORDAVIOTransactionTrnDR.ExpBrokerageFee = Math.Abs(SalesChargeAmt)
            FoDORDAVIOTransactionTrnDR.ExpClearingFee = 0
            FoDORDAVIOTransactionTrnDR.ExpStampDuty = 0
            FoDORDAVIOTransactionTrnDR.ExpTax = 0
            FoDORDAVIOTransactionTrnDR.ExpOtherFee = 0
            FoDORDAVIOTransactionTrnDR.CorpExIncome = 0
            FoDORDAVIOTransactionTrnDR.CorpExTax = 0
            FoDORDAVIOTransactionTrnDR.CorpExFee = 0
            FoDORDAVIOTransactionTrnDR.CorpExSettCurrency = ""
            FoDORDAVIOTransactionTrnDR.ExercisePrice = 0
            FoDORDAVIOTransactionTrnDR.ExerciseDate = G_dtDefaultDate
            FoDORDAVIOTransactionTrnDR.CallDate = G_dtDefaultDate
            FoDORDAVIOTransactionTrnDR.LCD = G_dtDefaultDate
            FoDORDAVIOTransactionTrnDR.NCD = G_dtDefaultDate

            FoDORDAVIOTransactionTrnDR.NewStockCode = ""
            FoDORDAVIOTransactionTrnDR.CurrencyPair = ""
            ' The remaining fixed values fill non-nullable columns; RecordSeq 1 marks the row as
            ' the only record in its batch.
            FoDORDAVIOTransactionTrnDR.UploadFlag = "B"
            FoDORDAVIOTransactionTrnDR.ErrDesc = ""
            FoDORDAVIOTransactionTrnDR.ValidationResult = ""
            FoDORDAVIOTransactionTrnDR.FileCategory = ""
            FoDORDAVIOTransactionTrnDR.RecordSeq = 1
            FoDORDAVIOTransactionTrnDR.qAssetAccType = ""

            'Check Duplicate
            Dim existingTranDT As DsProGenFo.FoDORDAVIOTransactionTrnDataTable = oFoDORDAVIOTransactionTrnTA.GetDataByReferenceNo(FoDORDAVIOTransactionTrnDR.qUniqueRef)
            ' The first query narrows candidates by ReferenceId only; the loop then needs all four
            ' fields to match before rejecting.
            If existingTranDT.Rows.Count > 0 Then
                For Each TranRow As DsProGenFo.FoDORDAVIOTransactionTrnRow In existingTranDT.Rows

                    ' A row is a duplicate only when fund code, gross proceed, transaction code
                    ' and trade date all equal the new row's values. Example: an existing row with
                    ' the same ReferenceId, fund, 500, CR and date blocks the new one; the same
                    ' reference with 600 is accepted.
                    If FoDORDAVIOTransactionTrnDR.qFundCode = TranRow.qFundCode AndAlso FoDORDAVIOTransactionTrnDR.GrossProceed = TranRow.GrossProceed AndAlso
                        FoDORDAVIOTransactionTrnDR.qTrnCode = TranRow.qTrnCode AndAlso FoDORDAVIOTransactionTrnDR.TradeDate = TranRow.TradeDate Then

                        ' Throwing here skips the insert entirely; the message carries the
                        ' matching key values and reaches the caller through the catch as a 400
                        ' fault.
                        Throw New Exception("Error when submit transaction : Duplicate transaction found - FundCode=" & FoDORDAVIOTransactionTrnDR.qFundCode & ", ReferenceId=" & FoDORDAVIOTransactionTrnDR.qUniqueRef & ", TradeDate=" & FoDORDAVIOTransactionTrnDR.TradeDate.ToString & ", Amount=" & FoDORDAVIOTransactionTrnDR.GrossProceed)
                    End If
                Next
            End If


            FoDORDAVIOTransactionTrnDT.Rows.Add(FoDORDAVIOTransactionTrnDR)
            ' Update inserts the single added row. qTempTrnID is read afterwards, so it reflects
            ' whatever the row holds after the save.
            oFoDORDAVIOTransactionTrnTA.Update(FoDORDAVIOTransactionTrnDT)

            ' The temporary transaction id is the handle a caller would later pass to
            ' SendEmail_CapitalInjection_Receipt.
            Return FoDORDAVIOTransactionTrnDR.qTempTrnID
        Catch ex As Exception
            Using eventLog As New EventLog("Application")
                eventLog.Source = "RiskkOnePortFolioService"
                ' The fundCode argument is included in both log contexts, since the JSON itself is
                ' not logged.
                Dim msg As String = GenerateStringFromException(ex, "RiskkClientOnBoarding:SubmitNewTransaction: fundCode=" & fundCode)
                eventLog.WriteEntry(msg, EventLogEntryType.Error)
            End Using
            ClassSystem.WriteExceptionLogToLocalDB(ex, "SubmitNewTransaction:" & fundCode)
            Throw New WebFaultException(Of String)(ex.Message, Net.HttpStatusCode.BadRequest)
        End Try
    End Function

    ''' <summary>
    ''' Inserts a minimal placeholder row into one named static-data table when no row with the
    ''' given key exists; otherwise it does nothing. Each branch loads the whole table and filters
    ''' it in memory with DataTable.Select on the key column. New rows are stamped KeyInBy "RISKK".
    ''' A tableName matching no branch is silently ignored.
    ''' </summary>
    Private Sub CreateStaticDataIfNotExists(tableName As String, code As String, desc As String)
        If tableName.Equals("aaDORDAVIONomineeSdf") Then
            Dim CPtbTa As New dsSDFCPTableAdapters.aaDORDAVIONomineeSdfTableAdapter
            CPtbTa.Connection = RiskkCommon.GetConnection()
            ' The existence test is a filter string built from the code, so a code containing a
            ' single quote would change the filter expression.
            If CPtbTa.GetData.Select("qNomineeCode='" & code & "'").Count <= 0 Then
                Dim DTbolist As New dsSDFCP.aaDORDAVIONomineeSdfDataTable
                Dim DRbolist As dsSDFCP.aaDORDAVIONomineeSdfRow = DTbolist.NewaaDORDAVIONomineeSdfRow
                ' Nominee rows need only key and description; here both come from the same value,
                ' since the caller passes the code as its own description.
                DRbolist.qNomineeCode = code
                DRbolist.NomineeDesc = desc
                DRbolist.KeyInDate = Date.Now
                DRbolist.KeyInBy = "RISKK"

                DTbolist.Rows.Add(DRbolist)
                CPtbTa.Update(DTbolist)
            End If
        ElseIf tableName.Equals("aaDORDAVIOMngSdf") Then
            Dim mngTa As New dsSDFGeneralTableAdapters.aaDORDAVIOMngSdfTableAdapter
            mngTa.Connection = RiskkCommon.GetConnection()
            ' Manager placeholders fill every column with neutral values, so the manager exists
            ' but has no real identity or upload setup.
            If mngTa.GetData.Select("qManagerCode='" & code & "'").Count <= 0 Then

                Dim mngDt As New dsSDFGeneral.aaDORDAVIOMngSdfDataTable
                Dim mngDR As dsSDFGeneral.aaDORDAVIOMngSdfRow = mngDt.NewaaDORDAVIOMngSdfRow
                mngDR.qManagerCode = code
                mngDR.ManagerName = desc
                mngDR.ICNoPassportNo = "N/A"
                mngDR.CMSRLNo = "N/A"
                mngDR.InternalExternal = 0
                mngDR.Active = True
                mngDR.Path = "N/A"
                mngDR.StartRow = 0
                ' A far-future last upload date is stored for the new manager rather than leaving
                ' the column empty.
                mngDR.LastUploadDate = Date.Parse("3000-01-01")
                mngDR.qCountryID = "N"
                Dim ManagerType As String = "Not applicable"
                mngDR.ManagerType = ManagerType
                mngDR.KeyInDate = Date.Now
                mngDR.KeyInBy = "RISKK"

                mngDt.Rows.Add(mngDR)
                mngTa.Update(mngDt)
            End If

        ElseIf tableName.Equals("aaDORDAVIOCounterPartySdf") Then
            Dim CPtbTa As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
            CPtbTa.Connection = RiskkCommon.GetConnection()
            ' Counterparty rows need many non-nullable columns. Name, bank name, bank account,
            ' bank address and contact person all receive the code itself; the rest are blank or
            ' "N/A".
            If CPtbTa.GetData.Select("qCPCode='" & code & "'").Count <= 0 Then
                Dim DTbolist As New dsSDFCP.aaDORDAVIOCounterPartySdfDataTable
                Dim DRbolist As dsSDFCP.aaDORDAVIOCounterPartySdfRow = DTbolist.NewaaDORDAVIOCounterPartySdfRow
                DRbolist.qCPCode = code
                DRbolist.CPName = desc
                DRbolist.qCPType = 4 'Unit Trust Fund
                DRbolist.qCPGroup = "N/A"
                DRbolist.Inactive = 0
                DRbolist.qFinancialInst = "N/A"
                DRbolist.CPBankName = code
                DRbolist.CPBankAcc = code
                DRbolist.CPBankAdd = code
                DRbolist.Dealer = ""
                DRbolist.CPContactPerson = code
                DRbolist.CPAddress = ""
                DRbolist.qCity = ""
                DRbolist.CPPostCode = ""
                DRbolist.qState = ""
                ' The country is fixed to "MY" for every placeholder counterparty, whatever the
                ' fund's own country is.
                DRbolist.qCountry = "MY"
                DRbolist.CPEmail = ""
                DRbolist.CPWebsite = ""
                DRbolist.CPTel = ""
                DRbolist.CPFax = ""
                DRbolist.BICCode = "N/A"
                DRbolist.qRank = 0
                DRbolist.Agency = "N/A"
                DRbolist.CommunicationMethod = "Manual"
                DRbolist.TradeAccount = "N/A"
                DRbolist.SwiftCode = "N/A"
                DRbolist.SwiftBankAccNo = "N/A"
                DRbolist.CPGSTNo = "N/A"
                DRbolist.KeyInDate = Date.Now
                DRbolist.KeyInBy = "RISKK"

                DTbolist.Rows.Add(DRbolist)
                CPtbTa.Update(DTbolist)
            End If
        ElseIf tableName.Equals("aaAAACDSSdf") Then
            Dim CDStbTa As New dsSDFEquityTableAdapters.aaAAACDSSdfTableAdapter
            CDStbTa.Connection = RiskkCommon.GetConnection()
            ' CDS account rows are keyed on the account code alone; no description column is set.
            If CDStbTa.GetData.Select("qCDSAcc='" & code & "'").Count <= 0 Then
                Dim CDStbolist As New dsSDFEquity.aaAAACDSSdfDataTable
                Dim CDSRbolist As dsSDFEquity.aaAAACDSSdfRow = CDStbolist.NewaaAAACDSSdfRow
                CDSRbolist.qCDSAcc = code
                CDSRbolist.KeyInDate = Date.Now
                CDSRbolist.KeyInBy = "RISKK"

                CDStbolist.Rows.Add(CDSRbolist)
                CDStbTa.Update(CDStbolist)
            End If

        ElseIf tableName.Equals("FoCshValidCPGroupPdf") Then

            Dim CshGrouptbTa As New dsSDFCashTableAdapters.FoCshValidCPGroupPdfTableAdapter
            CshGrouptbTa.Connection = RiskkCommon.GetConnection()
            ' The cash counterparty group branch mirrors the nominee branch: key plus description.
            If CshGrouptbTa.GetData.Select("qCshCPGroup='" & code & "'").Count <= 0 Then
                Dim CshGroupDt As New dsSDFCash.FoCshValidCPGroupPdfDataTable
                Dim CshGroupDR As dsSDFCash.FoCshValidCPGroupPdfRow = CshGroupDt.NewFoCshValidCPGroupPdfRow
                CshGroupDR.qCshCPGroup = code
                CshGroupDR.CshCPGroupDesc = desc
                CshGroupDR.KeyInDate = Date.Now
                CshGroupDR.KeyInBy = "RISKK"

                CshGroupDt.Rows.Add(CshGroupDR)
                CshGrouptbTa.Update(CshGroupDt)
            End If
        ElseIf tableName.Equals("BoDORDAVIOIndexSdf") Then

            Dim tbTa As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexSdfTableAdapter
            tbTa.Connection = RiskkCommon.GetConnection()
            ' Index benchmark placeholders are marked with IndexFlag "A", the only extra column
            ' set beyond key and description.
            If tbTa.GetData.Select("qIndexBenchmark='" & code & "'").Count <= 0 Then
                Dim tbDt As New dsSDFRateRef.BoDORDAVIOIndexSdfDataTable
                Dim tbDr As dsSDFRateRef.BoDORDAVIOIndexSdfRow = tbDt.NewBoDORDAVIOIndexSdfRow
                tbDr.qIndexBenchmark = code
                tbDr.Description = desc
                tbDr.IndexFlag = "A"
                tbDr.KeyInDate = Date.Now
                tbDr.KeyInBy = "RISKK"
                tbDt.Rows.Add(tbDr)
                tbTa.Update(tbDt)
            End If
        ElseIf tableName.Equals("aaDORDAVIOFundTypeSdf") Then
            Dim FundTypeTa As New dsSDFTranTableAdapters.aaDORDAVIOFundTypeSdfTableAdapter
            FundTypeTa.Connection = RiskkCommon.GetConnection()
            If FundTypeTa.GetData.Select("qFundType='" & code & "'").Count <= 0 Then
                Dim tbDt As New dsSDFTran.aaDORDAVIOFundTypeSdfDataTable
                Dim tbDr As dsSDFTran.aaDORDAVIOFundTypeSdfRow = tbDt.NewaaDORDAVIOFundTypeSdfRow
                ' The fund type key is numeric, so the string code is converted back. Example:
                ' qFundType 3 is passed as "3" and stored as 3. A non-numeric code would make
                ' CShort throw.
                tbDr.qFundType = CShort(code)
                tbDr.FundTypeDesc = desc
                tbDr.KeyInBy = "RISKK"
                tbDr.KeyInDate = Date.Now
                tbDt.Rows.Add(tbDr)
                FundTypeTa.Update(tbDt)
            End If

        ElseIf tableName.Equals("aaDORDAVIOCountrySdf") Then
            Dim FundCountryTa As New dsSDFCommonTableAdapters.aaDORDAVIOCountrySdfTableAdapter
            FundCountryTa.Connection = RiskkCommon.GetConnection()
            If FundCountryTa.GetData.Select("qCountryID='" & code & "'").Count <= 0 Then
                Dim tbDt As New dsSDFCommon.aaDORDAVIOCountrySdfDataTable
                Dim tbDr As dsSDFCommon.aaDORDAVIOCountrySdfRow = tbDt.NewaaDORDAVIOCountrySdfRow
                tbDr.qCountryID = code
                tbDr.CountryName = desc
                ' New countries get calendar template 1, so they have a working-day calendar from
                ' the start.
                tbDr.CalendarTemplate = 1
                tbDr.KeyInBy = "RISKK"
                tbDr.KeyInDate = Date.Now
                tbDt.Rows.Add(tbDr)
                FundCountryTa.Update(tbDt)
            End If
        ElseIf tableName.Equals("aaDORDAVIOCurrencySdf") Then
            Dim FundCurrencyTa As New dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter
            FundCurrencyTa.Connection = RiskkCommon.GetConnection()
            ' The currency branch queries by code instead of loading and filtering the whole table
            ' like the other branches.
            If FundCurrencyTa.GetDataByCurrCode(code).Count <= 0 Then
                Dim tbDt As New dsSDFCommon.aaDORDAVIOCurrencySdfDataTable
                Dim tbDr As dsSDFCommon.aaDORDAVIOCurrencySdfRow = tbDt.NewaaDORDAVIOCurrencySdfRow
                tbDr.qCurrencyCode = code
                tbDr.CurrencyName = desc
                ' The country is taken from the first two letters of the currency code, e.g. "USD"
                ' gives "US", and rounding defaults to 2 decimal places.
                tbDr.qCountryID = Left(code, 2)
                tbDr.RoundOption = 0
                tbDr.RoundDecPoint = 2
                tbDr.SettTolerance = 0
                tbDr.KeyInBy = "RISKK"
                tbDr.KeyInDate = Date.Now
                tbDt.Rows.Add(tbDr)
                FundCurrencyTa.Update(tbDt)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds and saves the fund row for a new fund, then links the fund to three reporting groups.
    ''' Defaults come first from SetDefaultFundValue, and the JSON then overrides identity,
    ''' currency, contact and agent fields. Every static-data code the row carries is ensured before
    ''' the fund is saved, and each group is created on first use before the link is added.
    ''' </summary>
    Private Sub UpdateFundSdfTable(AccountData As JObject, fundCode As String)
        Dim dt As New dsSDFTran.aaDORDAVIOFundSdfDataTable
        Dim dr As dsSDFTran.aaDORDAVIOFundSdfRow = dt.NewaaDORDAVIOFundSdfRow
        ' Defaults must be set before the JSON fields, because SetDefaultFundValue assigns these
        ' same columns and would otherwise overwrite the client values.
        SetDefaultFundValue(dr)


        ' PrimaryClient must be present in the JSON; a missing object reads as Nothing and the
        ' first Value call on it fails, aborting the whole onboarding transaction.
        Dim primaryClient As JObject = AccountData.Value(Of JObject)("PrimaryClient")
        dr.qFundCode = fundCode
        ' The prefix is the last six characters of the fund code, e.g. "ABC1234567" gives
        ' "234567"; a code shorter than six characters is used whole. FundPrefixMap copies it,
        ' replacing any template value.
        dr.FundPrefix = Right(dr.qFundCode, 6)
        dr.FundPrefixMap = dr.FundPrefix

        ' FundName is capped at 50 characters by Left, while FundDesc keeps the full name, so long
        ' names survive in the description.
        dr.FundName = Left(primaryClient.Value(Of String)("Fullname"), 50)
        dr.FundDesc = primaryClient.Value(Of String)("Fullname")
        ' Round-tripping through the short date string drops the time, so the financial year
        ' starts at midnight today.
        dr.FinanceYrStart = Date.Parse(Date.Now.ToShortDateString)

        ' The fund currency is the first three characters of the Model string, e.g. Model "USDBAL"
        ' gives "USD". The Model must therefore begin with a currency code.
        Dim CurrencyCode As String = Left(AccountData.Value(Of String)("Model"), 3)
        Dim CurrencyTA As New dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter
        CurrencyTA.Connection = RiskkCommon.GetConnection
        Dim currencyDT As dsSDFCommon.aaDORDAVIOCurrencySdfDataTable = CurrencyTA.GetDataByCurrCode(CurrencyCode)

        ' An unknown currency aborts the onboarding before anything is saved for the fund, and the
        ' transaction rolls back any static data already inserted.
        If currencyDT.Count <= 0 Then
            Throw New Exception("Currency not found  " & CurrencyCode & " for model :" & AccountData.Value(Of String)("Model"))
        End If
        dr.FundCurrency = CurrencyCode
        dr.ForeignLiquidityCurr = CurrencyCode
        dr.PricingCurrency = CurrencyCode
        ' The comparison ignores case, so "myr" also gives FundCycle 0; every other currency gives
        ' 1.
        If CurrencyCode.Equals("MYR", StringComparison.OrdinalIgnoreCase) Then
            dr.FundCycle = 0
        Else
            dr.FundCycle = 1
        End If

        ' ClientObTransactions must be present as an array; an empty array is allowed and only
        ' turns the mail flag off.
        Dim clientObTransactions As JArray = AccountData.Value(Of JArray)("ClientObTransactions")


        ' MailFlag is 1 only when the onboarding JSON carries at least one transaction.
        If clientObTransactions.Count > 0 Then
            dr.MailFlag = 1
        Else
            dr.MailFlag = 0
        End If

        ' The full Model string is kept as the model code, while only its first three characters
        ' became the currency.
        dr.qModalCode = AccountData.Value(Of String)("Model")

        dr.Email = primaryClient.Value(Of String)("Email")
        dr.Website = ""
        ' Tel prefers Mobile and falls back to OfficeTel when Mobile is missing or empty; IC
        ' likewise prefers Nric and falls back to CompanyRegNo for companies.
        dr.Tel = IIf(String.IsNullOrEmpty(primaryClient.Value(Of String)("Mobile")), primaryClient.Value(Of String)("OfficeTel"), primaryClient.Value(Of String)("Mobile"))
        dr.Fax = ""
        dr.IC = IIf(String.IsNullOrEmpty(primaryClient.Value(Of String)("Nric")), primaryClient.Value(Of String)("CompanyRegNo"), primaryClient.Value(Of String)("Nric"))
        dr.KWSPCode = primaryClient.Value(Of String)("EpfaccountNo")
        ' KeyInBy records the onboarding user from the JSON, replacing the template or blank
        ' default.
        dr.KeyInBy = primaryClient.Value(Of String)("LastKeyInBy")
        dr.AgentCode = AccountData.Value(Of String)("QAgentCode")

        ' These codes all come from the defaults, not the JSON, so they are ensured before the
        ' fund row is saved. That way every code the fund refers to already has a static-data row.
        CreateStaticDataIfNotExists("aaDORDAVIONomineeSdf", dr.PaymentEntityFor, dr.PaymentEntityFor)
        CreateStaticDataIfNotExists("aaDORDAVIONomineeSdf", dr.PaymentEntityLoc, dr.PaymentEntityLoc)
        CreateStaticDataIfNotExists("aaDORDAVIOMngSdf", dr.qManagerCode, dr.qManagerCode)
        CreateStaticDataIfNotExists("aaDORDAVIOCounterPartySdf", dr.qCPCode, dr.qCPCode)
        CreateStaticDataIfNotExists("aaAAACDSSdf", dr.qCDSAcc, dr.qCDSAcc)
        CreateStaticDataIfNotExists("FoCshValidCPGroupPdf", dr.qCshCPGroup, dr.qCshCPGroup)
        CreateStaticDataIfNotExists("BoDORDAVIOIndexSdf", dr.qIndexBenchmark, dr.qIndexBenchmark)
        ' The numeric fund type is turned into a string for the generic helper, which converts it
        ' back in its fund-type branch.
        CreateStaticDataIfNotExists("aaDORDAVIOFundTypeSdf", CStr(CInt(dr.qFundType)), CStr(CInt(dr.qFundType)))
        CreateStaticDataIfNotExists("aaDORDAVIOCountrySdf", dr.FundCountryID, dr.FundCountryID)

        dt.Rows.Add(dr)
        ' The fund row is saved before the group steps, which then link this fund code to groups.
        _SDFTranService.UpdateFund(dt)

        'Add FundGrp
        Dim counts As Integer = _SDFTranService.GetFundGroupLookUp(dr.qFundCode, "").Select("qFundGrpCode='" & dr.qFundCode & "'").Count
        ' Each fund gets a reporting group whose code and name equal its own fund code; the lookup
        ' by that code decides whether the group still has to be created.
        If counts = 0 Then
            Dim FundGrpDt As New dsSDFTran.aaDORDAVIOFundGrpSdfDataTable
            Dim dtRow As dsSDFTran.aaDORDAVIOFundGrpSdfRow
            dtRow = FundGrpDt.NewRow
            dtRow.Item("qFundGrpCode") = dr.qFundCode
            dtRow.Item("FundGrpName") = dr.qFundCode
            dtRow.Item("FundGrpPrefix") = 0
            dtRow.Item("FundGrpPrefixMap") = 0
            dtRow.Item("FundGrpType") = "N/A"
            dtRow.Item("KeyInDate") = RiskkUtility.G_dtSysNow()
            dtRow.Item("KeyInBy") = primaryClient.Value(Of String)("LastKeyInBy")
            FundGrpDt.Rows.Add(dtRow)
            _SDFTranService.UpdateaaDORDAVIOFundGrpSdf(FundGrpDt)
        End If

        ' The link is added whether the group was just created or already existed.
        _SDFTranService.AddFundRptGrp(dr.qFundCode, dr.qFundCode)

        ' "ALLFUNDS" is shared by all funds onboarded here, so it is only created by the first
        ' onboarding that finds it missing.
        counts = _SDFTranService.GetFundGroupLookUp("ALLFUNDS", "").Select("qFundGrpCode='ALLFUNDS'").Count
        If counts = 0 Then
            Dim FundGrpDt As New dsSDFTran.aaDORDAVIOFundGrpSdfDataTable
            Dim dtRow As dsSDFTran.aaDORDAVIOFundGrpSdfRow
            dtRow = FundGrpDt.NewRow
            dtRow.Item("qFundGrpCode") = "ALLFUNDS"
            dtRow.Item("FundGrpName") = "ALLFUNDS"
            dtRow.Item("FundGrpPrefix") = 0
            dtRow.Item("FundGrpPrefixMap") = 0
            dtRow.Item("FundGrpType") = "N/A"
            dtRow.Item("KeyInDate") = RiskkUtility.G_dtSysNow()
            dtRow.Item("KeyInBy") = primaryClient.Value(Of String)("LastKeyInBy")
            FundGrpDt.Rows.Add(dtRow)
            _SDFTranService.UpdateaaDORDAVIOFundGrpSdf(FundGrpDt)
        End If
        _SDFTranService.AddFundRptGrp(dr.qFundCode, "ALLFUNDS")


        ' "PrivateMandate" is the same group name that GetAllFunds passes to fn_FundList.
        counts = _SDFTranService.GetFundGroupLookUp("PrivateMandate", "").Select("qFundGrpCode='PrivateMandate'").Count
        If counts = 0 Then
            Dim FundGrpDt As New dsSDFTran.aaDORDAVIOFundGrpSdfDataTable
            Dim dtRow As dsSDFTran.aaDORDAVIOFundGrpSdfRow
            dtRow = FundGrpDt.NewRow
            dtRow.Item("qFundGrpCode") = "PrivateMandate"
            dtRow.Item("FundGrpName") = "PrivateMandate"
            dtRow.Item("FundGrpPrefix") = 0
            dtRow.Item("FundGrpPrefixMap") = 0
            dtRow.Item("FundGrpType") = "N/A"
            dtRow.Item("KeyInDate") = RiskkUtility.G_dtSysNow()
            dtRow.Item("KeyInBy") = primaryClient.Value(Of String)("LastKeyInBy")
            FundGrpDt.Rows.Add(dtRow)
            _SDFTranService.UpdateaaDORDAVIOFundGrpSdf(FundGrpDt)
        End If
        ' After this, a new fund belongs to exactly three reporting groups through this method:
        ' its own, ALLFUNDS and PrivateMandate.
        _SDFTranService.AddFundRptGrp(dr.qFundCode, "PrivateMandate")

    End Sub

    ''' <summary>
    ''' Fills every column of a new fund row with starting values. If a fund coded "USDPMA" exists,
    ''' its values are copied so that fund acts as the template; otherwise fixed literals are used.
    ''' Both branches blank the code, prefix, name and description and stamp KeyInDate now, leaving
    ''' identity to UpdateFundSdfTable.
    ''' </summary>
    Private Sub SetDefaultFundValue(ByVal DR As dsSDFTran.aaDORDAVIOFundSdfRow)

        ' The template is read fresh on every onboarding, so changing the "USDPMA" fund changes
        ' the defaults of every fund created afterwards.
        Dim fundDT As dsSDFTran.aaDORDAVIOFundSdfDataTable = _SDFTranService.GetFundByCode("USDPMA")
        If fundDT.Count > 0 Then 'Set default value same as USDPMA
            ' Identity fields are blanked instead of copied, so a new fund never carries the
            ' template's code, name or description.
            DR.qFundCode = ""
            DR.FundPrefix = ""
            ' Only the first matching row is used; FundPrefixMap is copied here but
            ' UpdateFundSdfTable later overwrites it with the new prefix.
            DR.FundPrefixMap = fundDT.Item(0).FundPrefixMap
            DR.FundName = ""
            DR.FundDesc = ""
            DR.BNDSource = fundDT.Item(0).BNDSource
            DR.EQTSource = fundDT.Item(0).EQTSource
            DR.DEVSource = fundDT.Item(0).DEVSource
            DR.FXSource = fundDT.Item(0).FXSource
            DR.FundCurrency = fundDT.Item(0).FundCurrency
            DR.PaymentEntityLoc = fundDT.Item(0).PaymentEntityLoc
            DR.PaymentEntityFor = fundDT.Item(0).PaymentEntityFor
            DR.ForeignLiquidityCurr = fundDT.Item(0).ForeignLiquidityCurr
            DR.qManagerCode = fundDT.Item(0).qManagerCode
            DR.qCPCode = fundDT.Item(0).qCPCode
            DR.ADI = fundDT.Item(0).ADI
            DR.ADINo = fundDT.Item(0).ADINo
            DR.EqtMonitorFlag = fundDT.Item(0).EqtMonitorFlag
            DR.BndMonitorFlag = fundDT.Item(0).BndMonitorFlag
            DR.FundPaidUpCapital = fundDT.Item(0).FundPaidUpCapital
            DR.MgsFlag = fundDT.Item(0).MgsFlag
            DR.qCDSAcc = fundDT.Item(0).qCDSAcc
            ' The template's financial-year dates are copied as they are, but UpdateFundSdfTable
            ' resets FinanceYrStart to today afterwards.
            DR.FinanceYrStart = fundDT.Item(0).FinanceYrStart
            DR.FinanceYrEnd = fundDT.Item(0).FinanceYrEnd
            DR.NomFinanceYrEnd = fundDT.Item(0).NomFinanceYrEnd
            DR.InactiveDate = fundDT.Item(0).InactiveDate
            DR.PlaceFlag = fundDT.Item(0).PlaceFlag
            DR.qCshCPGroup = fundDT.Item(0).qCshCPGroup
            DR.MaxTenor = fundDT.Item(0).MaxTenor
            DR.SMFIslamic = fundDT.Item(0).SMFIslamic
            DR.LimitGrp = fundDT.Item(0).LimitGrp
            DR.PrintPageFlag = fundDT.Item(0).PrintPageFlag
            DR._7DLimit = fundDT.Item(0)._7DLimit
            DR._31DLimit = fundDT.Item(0)._31DLimit
            DR.CreditLimit = fundDT.Item(0).CreditLimit
            DR.qFundType = fundDT.Item(0).qFundType
            DR.BndInLimit = fundDT.Item(0).BndInLimit
            DR.Inactive = fundDT.Item(0).Inactive
            DR.qCompanyID = fundDT.Item(0).qCompanyID
            DR.FundSortIndex = fundDT.Item(0).FundSortIndex
            DR.SpecialValuation = fundDT.Item(0).SpecialValuation
            DR.ManagementFee = fundDT.Item(0).ManagementFee
            DR.TrusteeFee = fundDT.Item(0).TrusteeFee
            DR.ForeignFlag = fundDT.Item(0).ForeignFlag
            DR.UTFlag = fundDT.Item(0).UTFlag
            DR.FG1 = fundDT.Item(0).FG1
            DR.FG2 = fundDT.Item(0).FG2
            DR.ContactPerson = fundDT.Item(0).ContactPerson
            DR.Address = fundDT.Item(0).Address
            DR.qCity = fundDT.Item(0).qCity
            DR.PostCode = fundDT.Item(0).PostCode
            DR.qState = fundDT.Item(0).qState
            DR.qCountry = fundDT.Item(0).qCountry
            DR.Email = fundDT.Item(0).Email
            DR.Website = fundDT.Item(0).Website
            DR.Tel = fundDT.Item(0).Tel
            DR.Fax = fundDT.Item(0).Fax
            DR.IC = fundDT.Item(0).IC
            DR.KWSPCode = fundDT.Item(0).KWSPCode
            DR.qIndexBenchmark = fundDT.Item(0).qIndexBenchmark
            DR.qIndexBenchmarkPlus = fundDT.Item(0).qIndexBenchmarkPlus
            DR.StampDutyFlag = fundDT.Item(0).StampDutyFlag
            DR.Islamic = fundDT.Item(0).Islamic
            DR.ValuationMethod = fundDT.Item(0).ValuationMethod
            DR.FWDValuMethod = fundDT.Item(0).FWDValuMethod
            DR.FundCycle = fundDT.Item(0).FundCycle
            DR.qModalCode = fundDT.Item(0).qModalCode
            DR.BondProcess = fundDT.Item(0).BondProcess
            DR.BondTrnMethod = fundDT.Item(0).BondTrnMethod
            DR.EQTProcess = fundDT.Item(0).EQTProcess
            DR.ExtBnkAcc = fundDT.Item(0).ExtBnkAcc
            DR.PayMgtFeeFlag = fundDT.Item(0).PayMgtFeeFlag
            DR.PayOthFeeFlag = fundDT.Item(0).PayOthFeeFlag
            DR.HiddenName1 = fundDT.Item(0).HiddenName1
            DR.HiddenName2 = fundDT.Item(0).HiddenName2
            DR.HiddenAdd1 = fundDT.Item(0).HiddenAdd1
            DR.HiddenAdd2 = fundDT.Item(0).HiddenAdd2
            DR.HiddenAdd3 = fundDT.Item(0).HiddenAdd3
            DR.UPCapSettLeg = fundDT.Item(0).UPCapSettLeg
            ' KeyInDate is the creation time, not the template's, while KeyInBy is copied and
            ' later replaced by the client's LastKeyInBy.
            DR.KeyInDate = Date.Now
            DR.KeyInBy = fundDT.Item(0).KeyInBy
            DR.ExpFlag = fundDT.Item(0).ExpFlag
            DR.GSTExpFlag = fundDT.Item(0).GSTExpFlag
            DR.MonitorFlag = fundDT.Item(0).MonitorFlag
            DR.RollEOYFlag = fundDT.Item(0).RollEOYFlag
            DR.SkipLimitCheck = fundDT.Item(0).SkipLimitCheck
            DR.FundCountryID = fundDT.Item(0).FundCountryID
            DR.MaxPriceRise = fundDT.Item(0).MaxPriceRise
            DR.MaxPriceFall = fundDT.Item(0).MaxPriceFall
            DR.EndInitOffPeriod = fundDT.Item(0).EndInitOffPeriod
            DR.InitOffPrice = fundDT.Item(0).InitOffPrice
            DR.qStrategyCode = fundDT.Item(0).qStrategyCode
            DR.SkipAmortAccre = fundDT.Item(0).SkipAmortAccre
            DR.IncPurificationFlag = fundDT.Item(0).IncPurificationFlag
            DR.UPMultiClassType = fundDT.Item(0).UPMultiClassType
            DR.RiskFactor = fundDT.Item(0).RiskFactor
            DR.ShadowFlag = fundDT.Item(0).ShadowFlag
            DR.MirrorMstFund = fundDT.Item(0).MirrorMstFund
            DR.ExchangeGnLFlag = fundDT.Item(0).ExchangeGnLFlag
            DR.qInvType = fundDT.Item(0).qInvType
            DR.qBndInvType = fundDT.Item(0).qBndInvType
            DR.qEqtInvType = fundDT.Item(0).qEqtInvType
            DR.EOYRolloverGraceMth = fundDT.Item(0).EOYRolloverGraceMth
            DR.CshAccruedValuation = fundDT.Item(0).CshAccruedValuation
            DR.PricingCurrency = fundDT.Item(0).PricingCurrency
            DR.AmortMethod = fundDT.Item(0).AmortMethod
            DR.AgentCode = fundDT.Item(0).AgentCode
            DR.MailFlag = fundDT.Item(0).MailFlag
            ' The last mail date is never copied; both branches set the same far-future date.
            DR.LastMailDate = Date.Parse("3000-01-01")
            DR.WithdrawalFlag = fundDT.Item(0).WithdrawalFlag
            DR.PerfFeeFreq = fundDT.Item(0).PerfFeeFreq
            DR.PerfFeeRate = fundDT.Item(0).PerfFeeRate
            DR.BaseFundCode = fundDT.Item(0).BaseFundCode
        Else
            ' Fallback defaults when no template fund exists; the codes below are later ensured as
            ' static data by UpdateFundSdfTable.
            DR.qFundCode = ""
            DR.FundPrefix = ""
            DR.FundPrefixMap = ""
            DR.FundName = ""
            DR.FundDesc = ""
            DR.BNDSource = 1
            DR.EQTSource = 1
            DR.DEVSource = 1
            DR.FXSource = 1
            DR.FundCurrency = "USD"
            ' The same nominee code is used for both the foreign and local payment entity, so
            ' CreateStaticDataIfNotExists only inserts it once.
            DR.PaymentEntityFor = "SYDAREL_IPAMPOOL"
            DR.PaymentEntityLoc = "SYDAREL_IPAMPOOL"
            DR.ForeignLiquidityCurr = "USD"
            DR.qManagerCode = "CYDATRA"
            DR.qCPCode = "SYDAREL"
            DR.ADI = "N/A"
            DR.ADINo = "N/A"
            DR.EqtMonitorFlag = 1
            DR.BndMonitorFlag = 1
            DR.FundPaidUpCapital = 0
            DR.MgsFlag = 0
            DR.qCDSAcc = "N/A"
            ' The time is dropped as in UpdateFundSdfTable, and the year ends on 31 December of
            ' the current year for both the financial and nominal year end.
            DR.FinanceYrStart = Date.Parse(Date.Now.ToShortDateString)
            DR.FinanceYrEnd = Date.Parse(Date.Now.Year.ToString & "-12-31")
            DR.NomFinanceYrEnd = Date.Parse(Date.Now.Year.ToString & "-12-31")
            ' Inactive date uses the far-future value, so a fresh fund has no effective
            ' inactivation date.
            DR.InactiveDate = Date.Parse("3000-01-01")
            DR.PlaceFlag = 1
            DR.qCshCPGroup = "ALL"
            DR.MaxTenor = 365
            DR.SMFIslamic = 0
            DR.LimitGrp = 0
            DR.PrintPageFlag = 1
            DR._7DLimit = 0
            DR._31DLimit = 0
            DR.CreditLimit = 0
            ' Fund type 3 is what the fund-type branch of CreateStaticDataIfNotExists receives as
            ' "3".
            DR.qFundType = 3
            DR.BndInLimit = 0
            DR.Inactive = 0
            ' The company comes from the global G_CompanyID, the same value used for running
            ' numbers and the fund list query.
            DR.qCompanyID = G_CompanyID
            DR.FundSortIndex = 0
            DR.SpecialValuation = 0
            DR.ManagementFee = "MF01"
            DR.TrusteeFee = "TR05"
            DR.ForeignFlag = 0
            DR.UTFlag = 0
            DR.FG1 = ""
            DR.FG2 = ""
            DR.ContactPerson = ""
            DR.Address = ""
            DR.qCity = ""
            DR.PostCode = ""
            DR.qState = ""
            DR.qCountry = ""
            DR.Email = ""
            DR.Website = ""
            DR.Tel = ""
            DR.Fax = ""
            DR.IC = ""
            DR.KWSPCode = ""
            DR.qIndexBenchmark = "N/A"
            DR.qIndexBenchmarkPlus = 0
            DR.StampDutyFlag = 0
            DR.Islamic = 0
            DR.ValuationMethod = 0
            DR.FWDValuMethod = 0
            DR.FundCycle = 0
            DR.qModalCode = ""
            DR.BondProcess = 0
            DR.BondTrnMethod = 0
            DR.EQTProcess = 1
            DR.ExtBnkAcc = "N/A"
            DR.PayMgtFeeFlag = 1
            DR.PayOthFeeFlag = 0
            DR.HiddenName1 = "N/A"
            DR.HiddenName2 = "N/A"
            DR.HiddenAdd1 = "N/A"
            DR.HiddenAdd2 = "N/A"
            DR.HiddenAdd3 = "N/A"
            DR.UPCapSettLeg = 0
            DR.KeyInDate = Date.Now
            DR.KeyInBy = ""
            DR.ExpFlag = False
            DR.GSTExpFlag = False
            DR.MonitorFlag = 1
            DR.RollEOYFlag = 1
            DR.SkipLimitCheck = False
            DR.FundCountryID = "MY"
            DR.MaxPriceRise = 0
            DR.MaxPriceFall = 0
            DR.EndInitOffPeriod = Date.Parse("1900-01-01")
            DR.InitOffPrice = 0
            DR.qStrategyCode = "DF"
            DR.SkipAmortAccre = 0
            DR.IncPurificationFlag = False
            DR.UPMultiClassType = UPMultiClassType.None
            DR.RiskFactor = 1
            DR.ShadowFlag = 0
            DR.MirrorMstFund = "N/A"
            DR.ExchangeGnLFlag = 0
            DR.qInvType = "FVTPL"
            DR.qBndInvType = "FVTPL"
            DR.qEqtInvType = "FVTPL"
            DR.EOYRolloverGraceMth = 0
            DR.CshAccruedValuation = 1
            DR.PricingCurrency = "USD"
            DR.AmortMethod = 0
            DR.MailFlag = 0
            DR.LastMailDate = Date.Parse("3000-01-01")
            DR.WithdrawalFlag = 0
            DR.PerfFeeFreq = 0
            DR.PerfFeeRate = 0
            DR.BaseFundCode = "N/A"
        End If
    End Sub

    ''' <summary>
    ''' Copies one client's address and contact fields onto an address row keyed by fund code and
    ''' client id. The row may be new or an existing one being overwritten.
    ''' </summary>
    Private Sub UpdateAmlaAddress(fundCode As String, clientData As JObject, Row As dsSDFTran.aaDORDAVIOAddressSdfRow, applicationType As String)


        Row.qFundCode = fundCode
        ' Principal holds the client id, which is the key UpdateAmlaTables uses to find an
        ' existing address row for the same client.
        Row.Principal = clientData.Value(Of String)("ClientId")
        Row.ContactPerson = ""
        ' Permanent address fields come from the P-prefixed keys and mailing fields from the
        ' M-prefixed keys; missing keys are stored as Nothing.
        Row.Address = clientData.Value(Of String)("PermanentAddress")
        Row.PostCode = clientData.Value(Of String)("PpostCode")
        Row.Country = clientData.Value(Of String)("Pcountry")
        Row.State = clientData.Value(Of String)("Pstate")
        Row.City = clientData.Value(Of String)("Pcity")
        Row.MailingAddress = clientData.Value(Of String)("MailingAddress")
        Row.MailingPostCode = clientData.Value(Of String)("MpostCode")
        Row.MailingCountry = clientData.Value(Of String)("Mcountry")
        Row.MailingState = clientData.Value(Of String)("Mstate")
        Row.MailingCity = clientData.Value(Of String)("Mcity")
        Row.Email = clientData.Value(Of String)("Email")
        Row.Website = ""
        ' Same fallbacks as the fund row: Mobile before OfficeTel and Nric before CompanyRegNo,
        ' each when the first is missing or empty.
        Row.Tel = If(String.IsNullOrEmpty(clientData.Value(Of String)("Mobile")), clientData.Value(Of String)("OfficeTel"), clientData.Value(Of String)("Mobile"))
        Row.Fax = ""
        Row.IC = If(String.IsNullOrEmpty(clientData.Value(Of String)("Nric")), clientData.Value(Of String)("CompanyRegNo"), clientData.Value(Of String)("Nric"))
        Row.KWSPCode = clientData.Value(Of String)("EpfaccountNo")

        ' The hidden name and address fields are cleared on every call, including updates of an
        ' existing row.
        Row.HiddenName1 = ""
        Row.HiddenName2 = ""
        Row.HiddenAdd1 = ""
        Row.HiddenAdd2 = ""
        Row.HiddenAdd3 = ""

    End Sub

    ''' <summary>
    ''' Writes the AMLA data for one fund in four stages: principal rows, address rows, tagging
    ''' rows, then control-person rows. Principals and addresses are inserted or overwritten.
    ''' Tagging and control persons are only inserted when missing. Joint holders are handled only
    ''' for PMI and UTI, with only the first mapping used; control persons come from PMC and UTC
    ''' mappings tagged CP1 or CP2.
    ''' </summary>
    Private Sub UpdateAmlaTables(fundCode As String, accountData As JObject)
        Dim primaryClient As JObject = accountData.Value(Of JObject)("PrimaryClient")
        ' applicationType drives every branch below and is compared case-sensitively; a missing
        ' ApplicationType makes the Equals calls fail.
        Dim applicationType As String = accountData.Value(Of String)("ApplicationType")

        'Update Principal DT
        Dim principalDT As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable
        Dim principalDR As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfRow
        Dim PrincipalExisting As Boolean = False

        ' DT keeps the loaded rows because the joint-holder lookup below searches it for the Rank
        ' 2 row.
        Dim DT As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable = _SDFTranService.GetAmlaPrincipalByFundCode(fundCode)

        ' An existing Rank 1 row is edited in place and saved through the loaded table, so a
        ' resubmission updates the primary principal instead of adding another.
        If DT.Select("Rank=1").Count > 0 Then
            PrincipalExisting = True
            principalDT = DT
            principalDR = CType(DT.Select("Rank=1")(0), dsSDFTran.aaDORDAVIOAmlaPrincipalSdfRow)
        Else
            ' Without a Rank 1 row, a fresh table receives a new row, so the save below inserts
            ' it.
            principalDT = New dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable
            principalDR = principalDT.NewaaDORDAVIOAmlaPrincipalSdfRow
        End If
        ' The primary client never has a relationship, so an empty string is passed for it.
        UpdateAmlaPrincipalModel(applicationType, primaryClient, fundCode, principalDR, "", accountData.Value(Of String)("SigningMethod"))
        ' UpdateAmlaPrincipalModel also sets LastKeyInBy and LastKeyInDate from the same client;
        ' they are assigned here again after the call.
        principalDR.Rank = 1
        principalDR.LastKeyInBy = primaryClient.Value(Of String)("LastKeyInBy")
        principalDR.LastKeyInDate = Date.Now

        ' ClientObJointHolderMappings must be present as an array, since its Count is read for
        ' every application type; an empty array skips all joint-holder and control-person work.
        Dim clientObJointHolderMappings As JArray = accountData.Value(Of JArray)("ClientObJointHolderMappings")
        ' The row is added only when new; an existing row is already in principalDT and is saved
        ' as modified.
        If Not PrincipalExisting Then
            principalDT.Rows.Add(principalDR)
        End If
        If clientObJointHolderMappings.Count > 0 Then

            'For those with types above unit trust we only allow one joint holder.
            If applicationType.Equals("PMI") OrElse applicationType.Equals("UTI") Then
                ' A new row is created first and replaced by the loaded Rank 2 row if one exists,
                ' mirroring the Rank 1 logic.
                Dim principalDR2 As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfRow = principalDT.NewaaDORDAVIOAmlaPrincipalSdfRow
                Dim verifyIfPrincipal2Exists As DataRow() = DT.Select("Rank=2")
                Dim PrincipalExisting2 As Boolean = False
                If verifyIfPrincipal2Exists.Count > 0 Then
                    PrincipalExisting2 = True
                    principalDR2 = verifyIfPrincipal2Exists(0)
                End If

                ' Only mapping 0 is used, so at most one joint holder is stored for PMI and UTI;
                ' its Relationship goes into RelatedRelationship.
                UpdateAmlaPrincipalModel(applicationType, clientObJointHolderMappings(0).Value(Of JObject)("Client"), fundCode, principalDR2, clientObJointHolderMappings(0).Value(Of String)("Relationship"), accountData.Value(Of String)("SigningMethod"))
                ' Rank must be set after UpdateAmlaPrincipalModel, because that method always
                ' writes Rank 1 and would otherwise make the joint holder a second primary.
                principalDR2.Rank = 2
                If Not PrincipalExisting2 Then
                    principalDT.Rows.Add(principalDR2)
                End If
            End If
        End If

        ' One save covers the primary and the optional joint holder, so both are written in the
        ' same call.
        _SDFTranService.UpdateAmlaPrincipal(principalDT)

        'Insert Address DT
        Dim addressDT As New dsSDFTran.aaDORDAVIOAddressSdfDataTable
        Dim addressDR As dsSDFTran.aaDORDAVIOAddressSdfRow = addressDT.NewaaDORDAVIOAddressSdfRow
        Dim existingAddressDT As dsSDFTran.aaDORDAVIOAddressSdfDataTable = _SDFTranService.GetAddressByFundCode(fundCode)
        ' The existing address is matched on the primary client's id, read back from
        ' principalDR.Principal, which the model call has just set.
        Dim existingAddressRows As DataRow() = existingAddressDT.Select("Principal='" & principalDR.Principal & "'")

        ' Reusing the loaded table and row makes the save an update of that client's address
        ' instead of a second row.
        If existingAddressRows.Count > 0 Then
            addressDT = existingAddressDT
            addressDR = existingAddressRows(0)

        End If

        ' The applicationType argument is passed through; the address is filled from the primary
        ' client either way.
        UpdateAmlaAddress(fundCode, primaryClient, addressDR, applicationType)
        If existingAddressRows.Count <= 0 Then
            addressDT.Rows.Add(addressDR)
        End If

        If clientObJointHolderMappings.Count > 0 Then
            If applicationType.Equals("PMI") OrElse applicationType.Equals("UTI") Then
                ' The joint holder's address is looked up by the mapping's ClientId in the loaded
                ' addresses, independently of whether the primary's row was found.
                Dim addressRowJointHolders As DataRow() = existingAddressDT.Select("Principal='" & clientObJointHolderMappings(0).Value(Of String)("ClientId") & "'")
                Dim addressDRJointHolder As dsSDFTran.aaDORDAVIOAddressSdfRow = addressDT.NewaaDORDAVIOAddressSdfRow
                If addressRowJointHolders.Count > 0 Then
                    addressDRJointHolder = addressRowJointHolders(0)
                End If

                UpdateAmlaAddress(fundCode, clientObJointHolderMappings(0).Value(Of JObject)("Client"), addressDRJointHolder, applicationType)
                If addressRowJointHolders.Count <= 0 Then
                    ' The new joint-holder row is added to addressDT, which is the loaded table
                    ' when the primary already had an address and a fresh table otherwise.
                    addressDT.Rows.Add(addressDRJointHolder)
                End If
            End If
        End If

        ' Primary and joint-holder addresses are saved in one call, after the principals.
        _SDFTranService.UpdateAddress(addressDT)


        'Update Tagging
        Dim amlaTaggingDt As New dsSDFTran.aaDORDAVIOAmlaTaggingSdfDataTable
        ' Tagging rows are only ever inserted: an existing tag with the same fund, principal and
        ' control person is left unchanged and this row is dropped.
        Dim amlaTaggingDr As dsSDFTran.aaDORDAVIOAmlaTaggingSdfRow = amlaTaggingDt.NewaaDORDAVIOAmlaTaggingSdfRow
        amlaTaggingDr.qFundCode = fundCode
        amlaTaggingDr.Principal = primaryClient.Value(Of String)("ClientId")
        ' "N/A" as control person marks a tag for a principal itself rather than for one of its
        ' control persons.
        amlaTaggingDr.ControlPerson = "N/A"
        amlaTaggingDr.Rank = 1
        If _SDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(amlaTaggingDr.qFundCode, amlaTaggingDr.Principal, amlaTaggingDr.ControlPerson).Count <= 0 Then
            amlaTaggingDt.Rows.Add(amlaTaggingDr)
        End If

        If clientObJointHolderMappings.Count > 0 Then
            If applicationType.Equals("PMI") OrElse applicationType.Equals("UTI") Then
                ' The joint holder is tagged as its own principal with Rank 2, after the primary's
                ' Rank 1.
                Dim amlaTaggingDrJointHolders As dsSDFTran.aaDORDAVIOAmlaTaggingSdfRow = amlaTaggingDt.NewaaDORDAVIOAmlaTaggingSdfRow
                amlaTaggingDrJointHolders.qFundCode = fundCode
                amlaTaggingDrJointHolders.Principal = clientObJointHolderMappings(0).Value(Of String)("ClientId")
                amlaTaggingDrJointHolders.ControlPerson = "N/A"
                amlaTaggingDrJointHolders.Rank = 2
                If Not _SDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(amlaTaggingDrJointHolders.qFundCode, amlaTaggingDrJointHolders.Principal, amlaTaggingDrJointHolders.ControlPerson).Count > 0 Then
                    amlaTaggingDt.Rows.Add(amlaTaggingDrJointHolders)
                End If
            End If
        End If

        'tagging for control person
        If clientObJointHolderMappings.Count > 0 Then
            ' For corporate applications the mappings are control persons: CP1 is tagged at Rank 2
            ' and CP2 at Rank 3, both under the primary client as principal.
            If applicationType.Equals("PMC") OrElse applicationType.Equals("UTC") Then
                For Each joinHolder As JObject In clientObJointHolderMappings

                    ' Relationship values other than CP1 and CP2 are skipped here; a mapping with
                    ' no Relationship makes the Equals call fail.
                    If joinHolder.Value(Of String)("Relationship").Equals("CP1") Then

                        Dim amlaTaggingDrJointHolder1 As dsSDFTran.aaDORDAVIOAmlaTaggingSdfRow = amlaTaggingDt.NewaaDORDAVIOAmlaTaggingSdfRow
                        amlaTaggingDrJointHolder1.qFundCode = fundCode
                        amlaTaggingDrJointHolder1.Principal = primaryClient.Value(Of String)("ClientId")
                        amlaTaggingDrJointHolder1.ControlPerson = joinHolder.Value(Of String)("ClientId")
                        amlaTaggingDrJointHolder1.Rank = 2
                        ' The duplicate check queries the database only, so it cannot see rows
                        ' already added to amlaTaggingDt in this loop.
                        If _SDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(amlaTaggingDrJointHolder1.qFundCode, amlaTaggingDrJointHolder1.Principal, amlaTaggingDrJointHolder1.ControlPerson).Count <= 0 Then
                            amlaTaggingDt.Rows.Add(amlaTaggingDrJointHolder1)

                        End If

                    ElseIf joinHolder.Value(Of String)("Relationship").Equals("CP2") Then

                        Dim amlaTaggingDrJointHolder2 As dsSDFTran.aaDORDAVIOAmlaTaggingSdfRow = amlaTaggingDt.NewaaDORDAVIOAmlaTaggingSdfRow
                        amlaTaggingDrJointHolder2.qFundCode = fundCode
                        amlaTaggingDrJointHolder2.Principal = primaryClient.Value(Of String)("ClientId")
                        amlaTaggingDrJointHolder2.ControlPerson = joinHolder.Value(Of String)("ClientId")
                        amlaTaggingDrJointHolder2.Rank = 3
                        If _SDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(amlaTaggingDrJointHolder2.qFundCode, amlaTaggingDrJointHolder2.Principal, amlaTaggingDrJointHolder2.ControlPerson).Count <= 0 Then
                            amlaTaggingDt.Rows.Add(amlaTaggingDrJointHolder2)
                        End If

                    End If
                Next
            End If
        End If


        ' All new tags from the three stages go out in one save; the table may be empty if every
        ' tag already existed.
        _SDFTranService.UpdateAmlaTagging(amlaTaggingDt)


        'INSERT INTO ControlPerson
        If applicationType.Equals("PMC") OrElse applicationType.Equals("UTC") Then
            ' Control-person rows are built only for PMC and UTC, from the same CP1 and CP2
            ' mappings that were tagged above.
            Dim amlaControlPersonDt As New dsSDFTran.aaDORDAVIOAmlaControlPersonSdfDataTable

            For Each joinHolder As JObject In clientObJointHolderMappings
                If joinHolder.Value(Of String)("Relationship").Equals("CP1") OrElse joinHolder.Value(Of String)("Relationship").Equals("CP2") Then
                    Dim amlaControlpersonDR As dsSDFTran.aaDORDAVIOAmlaControlPersonSdfRow = amlaControlPersonDt.NewaaDORDAVIOAmlaControlPersonSdfRow
                    ' The row is filled first because its Principal and ControlPerson values are
                    ' the keys the existence check needs.
                    UpdateAmlaControlPersonSdf(joinHolder.Value(Of JObject)("Client"), primaryClient.Value(Of String)("ClientId"), fundCode, amlaControlpersonDR)
                    ' Existing control-person records are never updated here; only missing ones
                    ' are inserted.
                    If _SDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPerson(fundCode, amlaControlpersonDR.Principal, amlaControlpersonDR.ControlPerson).Count <= 0 Then
                        amlaControlPersonDt.Rows.Add(amlaControlpersonDR)
                    End If

                End If
            Next

            ' The save is skipped when nothing new was found, unlike the tagging save above.
            If amlaControlPersonDt.Rows.Count > 0 Then
                _SDFTranService.UpdateAmlaControlPerson(amlaControlPersonDt)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills one AMLA principal row from a client JSON object. Most fields are copied as they are,
    ''' absent ones become Nothing, and columns with no source get "N/A" or "". The caller chooses
    ''' the row and adjusts Rank afterwards.
    ''' </summary>
    Private Sub UpdateAmlaPrincipalModel(applicationType As String, clientData As JObject, fundCode As String, Row As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfRow, relationship As String, SigningMethod As String)

        Row.qFundCode = fundCode
        Row.Principal = clientData.Value(Of String)("ClientId")

        ' Corporate applications store the client's Fullname as the corporate name; for
        ' individuals CorporateName holds the employer's CompanyName instead.
        If applicationType.Equals("PMC") OrElse applicationType.Equals("UTC") Then
            Row.PrincipalType = "Corporate"
            Row.CorporateName = clientData.Value(Of String)("Fullname")
        Else
            Row.PrincipalType = "Individual"
            Row.CorporateName = clientData.Value(Of String)("CompanyName")
        End If

        Row.Salutation = clientData.Value(Of String)("Salutation") 'Mr or Ms.
        Row.Surname = ""
        Row.Firstname = clientData.Value(Of String)("Fullname")
        Row.Othername = ""
        Row.Gender = clientData.Value(Of String)("Gender")
        Row.MaritalStatus = clientData.Value(Of String)("MaritalStatus") 'SINGLE
        Row.Race = clientData.Value(Of String)("Race") 'CHINESE
        Row.Nationality = clientData.Value(Of String)("Nationality") 'MALAYSIAN
        ' A missing or null BirthDate falls back to 1 January 1900, so the column is always
        ' filled; IncorporationDate below uses the same rule.
        Row.DateOfBirth = If(clientData.Value(Of Date?)("BirthDate").HasValue, clientData.Value(Of Date?)("BirthDate").Value, Date.Parse("1900-01-01"))
        Row.Religion = clientData.Value(Of String)("Religion") 'ISLAM
        Row.AnnualIncome = clientData.Value(Of String)("EstAnnualIncome")
        Row.SourceOfIncome = clientData.Value(Of String)("SourceOfIncome")
        Row.ICNumber = clientData.Value(Of String)("Nric")
        Row.Occupation = clientData.Value(Of String)("Occupation")
        Row.Tel = clientData.Value(Of String)("HomeTel")
        Row.Mobile = clientData.Value(Of String)("Mobile")
        Row.Email = clientData.Value(Of String)("Email")
        Row.Address = clientData.Value(Of String)("PermanentAddress")
        Row.PostCode = clientData.Value(Of String)("PpostCode")
        Row.City = clientData.Value(Of String)("Pcity")
        Row.State = clientData.Value(Of String)("Pstate")
        Row.Country = clientData.Value(Of String)("Pcountry")
        Row.MailingAddress = clientData.Value(Of String)("MailingAddress")
        Row.MailingPostCode = clientData.Value(Of String)("MpostCode")
        Row.MailingCity = clientData.Value(Of String)("Mcity")
        Row.MailingState = clientData.Value(Of String)("Mstate")
        Row.MailingCountry = clientData.Value(Of String)("Mcountry")
        Row.ComRegNo = clientData.Value(Of String)("CompanyRegNo")
        Row.EntityType = "N/A"
        Row.NatureOfBusiness = clientData.Value(Of String)("TypeOfBusiness") 'SALES
        Row.Department = "N/A"
        Row.InceptionDate = If(clientData.Value(Of Date?)("IncorporationDate").HasValue, clientData.Value(Of Date?)("IncorporationDate").Value, Date.Parse("1900-01-01"))
        Row.CorporateStatus = clientData.Value(Of String)("CorporateStatus") 'NON
        Row.CorporateIncomeSource = clientData.Value(Of String)("SourceOfIncome") 'BUSINESS
        Row.IncomeTaxNumber = "N/A"
        Row.LastKeyInBy = clientData.Value(Of String)("LastKeyInBy")
        Row.LastKeyInDate = Date.Now
        Row.Risk = ""
        Row.RelevantLegalName = "N/A"
        ' Birth town is cut to its first five characters, e.g. "Kuala Lumpur" is stored as
        ' "Kuala".
        Row.BirthTown = Left(clientData.Value(Of String)("BirthPlace"), 5)
        Row.BirthCountry = clientData.Value(Of String)("BirthCountry")
        Row.EmployerName = clientData.Value(Of String)("CompanyName")
        Row.EmployerNatureOfBusiness = clientData.Value(Of String)("TypeOfBusiness")
        Row.EmployerBusinessDetails = "N/A"
        Row.EmployerBusinessAddress = clientData.Value(Of String)("CompanyAddress")
        Row.EmployerPostcode = clientData.Value(Of String)("CompanyPostCode")
        Row.EmployerCountry = clientData.Value(Of String)("CompanyCountry")
        Row.EmployerState = "N/A"
        Row.EmployerCity = "N/A"
        Row.EmployerDesignation = "N/A"
        Row.EmployerYearEmployed = "N/A"
        Row.EmployerContact = clientData.Value(Of String)("OfficeTel")
        Row.EmployerFax = "N/A"
        Row.TaxDeclare = ""
        Row.EstimatedNetWorth = ""

        'AuthorizationToSign
        If SigningMethod.Equals("principal") Then
            ' SigningMethod is matched case-sensitively against three values; anything else leaves
            ' AuthorizationToSign empty.
            Row.AuthorizationToSign = "Principal Account"
        ElseIf SigningMethod.Equals("signEither") Then
            Row.AuthorizationToSign = "Either One To Sign"
        ElseIf SigningMethod.Equals("signBoth") Then
            Row.AuthorizationToSign = "Both To Sign"
        Else
            Row.AuthorizationToSign = ""
        End If

        Row.RelatedName = "N/A"
        ' The relationship is empty for the primary client and the mapping's Relationship for a
        ' joint holder.
        Row.RelatedRelationship = relationship
        ' Rank is always 1 here; UpdateAmlaTables overwrites it for the joint holder after this
        ' call.
        Row.Rank = 1

        Row.ContactPerson1 = "N/A"
        Row.DesignationCP1 = "N/A"
        Row.CorporateTel = "N/A"
        Row.CorporateEmail = "N/A"
        Row.ContactPerson2 = "N/A"
        Row.DesignationCP2 = "N/A"

    End Sub


    ''' <summary>
    ''' Fills one control-person row linking a control person's client data to the primary client's
    ''' id under a fund. Unlike UpdateAmlaPrincipalModel, every text field is null-guarded and
    ''' truncated, so missing keys become "" instead of Nothing.
    ''' </summary>
    Private Sub UpdateAmlaControlPersonSdf(clientData As JObject, mainClientId As String, fundCode As String, ByVal Row As dsSDFTran.aaDORDAVIOAmlaControlPersonSdfRow)

        Row.qFundCode = fundCode
        ' Principal is the primary client's id, and ControlPerson the control person's own id;
        ' together with the fund code they form the existence key checked by the caller.
        Row.Principal = mainClientId
        Row.ControlPerson = clientData.Value(Of String)("ClientId")
        ' Each field uses the same pattern: "" when absent, otherwise Left to a fixed length. For
        ' example, a 60-character Fullname is stored as its first 50 characters.
        Row.Salutation = If(clientData.Value(Of String)("Salutation") Is Nothing, "", Left(clientData.Value(Of String)("Salutation"), 5))

        'Client Name / Company Name
        Row.Surname = ""
        Row.Firstname = If(clientData.Value(Of String)("Fullname") Is Nothing, "", Left(clientData.Value(Of String)("Fullname"), 50))
        Row.Othername = ""
        Row.Gender = If(clientData.Value(Of String)("Gender") Is Nothing, "", Left(clientData.Value(Of String)("Gender"), 10))
        Row.MaritalStatus = If(clientData.Value(Of String)("MaritalStatus") Is Nothing, "", Left(clientData.Value(Of String)("MaritalStatus"), 10))
        Row.Race = If(clientData.Value(Of String)("Race") Is Nothing, "", Left(clientData.Value(Of String)("Race"), 10))
        Row.Nationality = If(clientData.Value(Of String)("Nationality") Is Nothing, "", Left(clientData.Value(Of String)("Nationality"), 30))
        ' Dates cannot be truncated, so a missing BirthDate falls back to 1 January 1900 as for
        ' principals.
        Row.DateOfBirth = If(clientData.Value(Of Date?)("BirthDate").HasValue, clientData.Value(Of Date?)("BirthDate").Value, Date.Parse("1900-01-01"))
        Row.Religion = If(clientData.Value(Of String)("Religion") Is Nothing, "", Left(clientData.Value(Of String)("Religion"), 20))
        Row.AnnualIncome = If(clientData.Value(Of String)("EstAnnualIncome") Is Nothing, "", Left(clientData.Value(Of String)("EstAnnualIncome"), 50))
        Row.SourceOfIncome = If(clientData.Value(Of String)("SourceOfIncome") Is Nothing, "", Left(clientData.Value(Of String)("SourceOfIncome"), 50))
        Row.ICNumber = If(clientData.Value(Of String)("Nric") Is Nothing, "", Left(clientData.Value(Of String)("Nric"), 15))
        Row.Occupation = If(clientData.Value(Of String)("Occupation") Is Nothing, "", Left(clientData.Value(Of String)("Occupation"), 50))
        Row.Tel = If(clientData.Value(Of String)("HomeTel") Is Nothing, "", Left(clientData.Value(Of String)("HomeTel"), 15))
        Row.Mobile = If(clientData.Value(Of String)("Mobile") Is Nothing, "", Left(clientData.Value(Of String)("Mobile"), 15))
        Row.Email = If(clientData.Value(Of String)("Email") Is Nothing, "", Left(clientData.Value(Of String)("Email"), 128))
        Row.Address = If(clientData.Value(Of String)("PermanentAddress") Is Nothing, "", Left(clientData.Value(Of String)("PermanentAddress"), 150))
        Row.PostCode = If(clientData.Value(Of String)("PpostCode") Is Nothing, "", Left(clientData.Value(Of String)("PpostCode"), 10))
        ' City and state are always blank for control persons, while the country fields are copied
        ' in full.
        Row.City = ""
        Row.State = ""
        Row.Country = If(clientData.Value(Of String)("Pcountry") Is Nothing, "", clientData.Value(Of String)("Pcountry"))
        Row.MailingAddress = If(clientData.Value(Of String)("MailingAddress") Is Nothing, "", Left(clientData.Value(Of String)("MailingAddress"), 150))
        Row.MailingPostCode = If(clientData.Value(Of String)("MpostCode") Is Nothing, "", Left(clientData.Value(Of String)("MpostCode"), 10))
        Row.MailingCity = ""
        Row.MailingState = ""
        Row.MailingCountry = If(clientData.Value(Of String)("Mcountry") Is Nothing, "", clientData.Value(Of String)("Mcountry"))

        Row.ControlPLP = ""
        Row.ControlPT = ""
        Row.ControlPLA = ""
        Row.TaxDeclare = ""
        Row.RelevantLegalName = "N/A"
        Row.Designation = "N/A"
        Row.Department = "N/A"
        Row.RelatedName = ""
        Row.RelatedRelationship = ""
        Row.IncomeTaxNumber = ""
        Row.BirthTown = ""
        Row.BirthCountry = ""
        ' LastKeyInBy comes from the control person's own JSON, not the primary client's.
        Row.LastKeyInBy = If(clientData.Value(Of String)("LastKeyInBy") Is Nothing, "", clientData.Value(Of String)("LastKeyInBy"))
        Row.LastKeyInDate = Date.Now

    End Sub

    ''' <summary>
    ''' Formats an exception for the event log: a header line with the calling context and message,
    ''' the type name and the stack trace, then one level of inner exception if present. Deeper
    ''' inner exceptions are not included.
    ''' </summary>
    Private Function GenerateStringFromException(ex As Exception, functionName As String) As String
        Dim exceptionString As New System.Text.StringBuilder
        exceptionString.AppendLine(functionName & " :" & ex.Message)
        exceptionString.AppendLine()
        exceptionString.AppendLine("Exception Type : " & ex.GetType().Name)
        exceptionString.AppendLine("Stack Trace: ")
        exceptionString.AppendLine(ex.StackTrace)

        ' Only the direct inner exception is expanded; its Source is logged, unlike for the outer
        ' exception.
        If ex.InnerException IsNot Nothing Then
            Dim innerEx As Exception = ex.InnerException
            exceptionString.AppendLine()
            exceptionString.AppendLine("---------------------------------------------------------------------------------------------------")
            exceptionString.AppendLine("InnerException: ")
            exceptionString.AppendLine("Exception Type : " & innerEx.GetType().Name)
            exceptionString.AppendLine("Source : " & innerEx.Source)
            exceptionString.AppendLine("Message : " & innerEx.Message)
            exceptionString.AppendLine()
            exceptionString.AppendLine("Stack Trace : ")
            exceptionString.AppendLine(innerEx.StackTrace)
        End If
        Return exceptionString.ToString
    End Function


    ''' <summary>
    ''' Returns code and description pairs for the funds listed by the database function fn_FundList
    ''' for the current company and the "PrivateMandate" group.
    ''' </summary>
    Public Function GetAllFunds() As List(Of ValueTuple(Of String, String)) Implements IRestClientOnBoardingService.GetAllFunds
        Try

            Dim result As New List(Of ValueTuple(Of String, String))
            Dim FundDT As New dsSDFGeneral.GeneralLookUpDataTable
            Dim lookUpTA As New dsSDFGeneralTableAdapters.GeneralLookUpTableAdapter
            lookUpTA.Connection = RiskkCommon.GetConnection()
            ' The generic look-up takes a column list and a source expression; Integer.MaxValue
            ' removes any row limit. The company id is placed into the SQL text directly.
            FundDT = lookUpTA.GetData("qFundCode,FundDesc", $"dbo.fn_FundList('{G_CompanyID}', 'PrivateMandate')", Integer.MaxValue, "", "", Nothing, Nothing)
            For Each dr In FundDT.Rows
                ' Tuple order follows the column list: index 0 is qFundCode and index 1 is
                ' FundDesc, so reordering that list swaps the pair.
                result.Add(New ValueTuple(Of String, String)(dr(0).ToString(), dr(1).ToString()))
            Next

            Return result
        Catch ex As Exception
            ' Failures here go to the event log only, with no local database log, before being
            ' returned as HTTP 400.
            Using eventLog As New EventLog("Application")
                eventLog.Source = "RiskkOnePortFolioService"
                Dim msg As String = GenerateStringFromException(ex, "RiskkClientOnBoarding:GetAllFunds")
                eventLog.WriteEntry(msg, EventLogEntryType.Error)
            End Using
            Throw New WebFaultException(Of String)(ex.Message, Net.HttpStatusCode.BadRequest)
        End Try
    End Function

End Class
End Namespace
