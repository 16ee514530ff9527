' Connects equity and bond trade tables to Omgeo message files. On the send path,
' GetBlockReferences selects trades by OmgeoFlag, builds one message per allocation row through
' CreateOutBandMessage, and hands the batch to ComposeOutbandFile. ComposeOutbandFile writes the
' outbound file, moves each trade's OmgeoFlag to RN, RA or RC, and records the batch in the
' FoDORDAVIOOmgeo log. On the receive path, ReadAllInboundMessages applies response files and then
' inbound status files, moving OmgeoFlag onward and updating Validated or MatchAgreedStatus in the
' log. ReadOmgeoSetting runs before either path and throws when Omgeo is disabled or a required
' setting is blank. State shared between calls lives in the database, the files, and the
' g_CompanyID, g_AlertCoutryCodes and g_AlertMethodByCountry values.
Imports OmgeoAdapter
Imports System.IO
Imports RiskkSvc.DsProEqtFo

Namespace RiskkSvc
    ''' <summary>
    ''' Has no instance fields. Every method builds its own table adapters from GetConnection on
    ''' each call, so calls depend on each other only through the tables, the files and the g_
    ''' values.
    ''' </summary>
    Public Class OmgeoService
        Implements IOmgeoService

#Region "Read Messages and compose Outband File"
        ''' <summary>
        ''' Upload tag passed to GetDataByUploadTagForOmgeo when trades are listed by flag. It has
        ''' the same value, F, as OmgeoFailedFlag, so the two differ only in which query argument
        ''' they fill.
        ''' </summary>
        Const OmgeoUploadTag As String = "F"
        Const OmgeoSentFlag As String = "M"
        Const OmgeoValidFlag As String = "V"
        Const OmgeoFailedFlag As String = "F"
        ''' <summary>
        ''' Has the same value, M, as OmgeoSentFlag. In this class it is the flag a response gives a
        ''' trade when no other rule applies, and the flag the inbound status rules start from.
        ''' </summary>
        Const OmgeoMatchFlag As String = "M"

        ''' <summary>
        ''' Second upload tag, passed with OmgeoUploadTag only by GetBondTrades, because the bond
        ''' query takes two tags.
        ''' </summary>
        Const OmgeoUploadTagBond As String = "AA"

        ''' <summary>
        ''' Flattens the per-file dictionary returned by OmgeoFile into one list, keeping the
        ''' message order within each file. The file keys are dropped, so callers cannot tell which
        ''' file a status came from.
        ''' </summary>
        Public Function ReadInboundStatusMessages(ByVal v_sPath As String) As IEnumerable(Of OmgeoInboundStatus) Implements IOmgeoService.ReadInboundStatusMessages
            Dim lstMessage As New List(Of OmgeoInboundStatus)
            Dim fileMsg As New OmgeoFile
            Dim lstFiles As Dictionary(Of String, List(Of OmgeoAdapter.OmgeoInboundStatus))

            ' When the folder yields no files, both loops are skipped and an empty list is
            ' returned.
            lstFiles = fileMsg.ReadInboundStatusMessages(v_sPath)
            For Each ls In lstFiles
                For Each msg In ls.Value
                    lstMessage.Add(msg)
                Next
            Next
            Return lstMessage
        End Function

        ''' <summary>
        ''' Same flattening as ReadInboundStatusMessages, but for response files.
        ''' UpdateTablesForResponseMessages consumes the combined list.
        ''' </summary>
        Public Function ReadResponseMessages(ByVal v_sPath As String) As IEnumerable(Of OmgeoAdapter.OmgeoResponse) Implements IOmgeoService.ReadResponseMessages
            Dim lstMessage As New List(Of OmgeoAdapter.OmgeoResponse)
            Dim fileMsg As New OmgeoFile
            Dim lstFiles As Dictionary(Of String, List(Of OmgeoAdapter.OmgeoResponse))

            lstFiles = fileMsg.ReadResponseFiles(v_sPath)
            For Each ls In lstFiles
                For Each msg In ls.Value
                    lstMessage.Add(msg)
                Next
            Next
            Return lstMessage

        End Function
        ''' <summary>
        ''' Writes one outbound file for a batch and records it. For REPC or CAND it first
        ''' overwrites the stored log rows for each allocation and bumps their Version. Then, for
        ''' every message, it builds the text and sets the trade's OmgeoFlag; for NEWM it also
        ''' stages a new log row. Trade flags and REPC or CAND log changes are saved before the file
        ''' is written, while NEWM log rows are saved only after CreateFile succeeds.
        ''' </summary>
        Private Function ComposeOutbandFile(ByVal v_lstMessage As IEnumerable(Of OmgeoAdapter.Omgeo), ByVal v_sPath As String,
                                            ByVal v_sBIC As String, ByVal v_sUsername As String, v_FunctionMsg As FunctionOfMessage) As Boolean
            Dim lstMsg As New List(Of String)
            Dim dtOmgeo As dsOmegoAdapter.FoDORDAVIOOmgeoDataTable
            ' Counting an IEnumerable walks it once. An empty batch returns False before any table
            ' or file is touched, and GetBlockReferences passes that on as no order sent.
            If v_lstMessage.Count = 0 Then Return False
            dtOmgeo = New dsOmegoAdapter.FoDORDAVIOOmgeoDataTable

            ' Amend and cancel batches change the existing log rows for an allocation reference
            ' instead of adding rows. Each row's Version goes up by one, so a row at 2 becomes 3,
            ' matching the version GetBlockReferences put on the message.
            If v_FunctionMsg = OmgeoAdapter.FunctionOfMessage.REPC Or v_FunctionMsg = OmgeoAdapter.FunctionOfMessage.CAND Then
                For Each trans As Omgeo In v_lstMessage
                    ' GetOmgeoLogs is queried per message, so one allocation reference with
                    ' several logged rows gets every one of those rows overwritten with the same
                    ' message values.
                    Dim dr As dsOmegoAdapter.FoDORDAVIOOmgeoDataTable = GetOmgeoLogs(trans.ClientAllocationReference)
                    If Not dr Is Nothing Then
                        For Each t1 As dsOmegoAdapter.FoDORDAVIOOmgeoRow In dr
                            t1.Version += 1
                            t1.LastModified = Date.Now
                            If v_FunctionMsg = OmgeoAdapter.FunctionOfMessage.REPC Then
                                t1.FunctionOfMessage = "REPC"
                            Else
                                t1.FunctionOfMessage = "CAND"
                            End If
                            t1.QuantityOfBlock = trans.QuantityOfTheBlockTrade
                            t1.ExecutingBroker = trans.ExecutingBroker
                            t1.ClientBIC = trans.ClientBIC
                            t1.TradeDateTime = trans.TradeDateAndTime
                            t1.BuySellIndicator = trans.BuySellIndicator.ToString
                            t1.DealPrice = trans.DealPrice
                            t1.SecurityIdentifier = trans.SecurityIdentifier
                            t1.SettlementDate = trans.SettlementDate
                            t1.TradeCurrencyCode = trans.TradeCurrencyCode
                            t1.TotalTradeAmount = trans.TotalTradeAmount
                            t1.TotalBlockCommission = trans.TotalBlockCommission
                            t1.PartyFundName = trans.PartyFundName
                            t1.AccountID = trans.AccountID
                            t1.AlertCountryCode = trans.AlertCountryCode
                            t1.AlertSecurityType = trans.AlertSecurityType
                            t1.AlertClearingMethod = trans.AlertClearingMethod
                            t1.AllocationQuantity = trans.AllocationQuantity
                            t1.AllocationNetAmount = trans.AllocationNetAmount
                            t1.AllocationGrossAmount = trans.AllocationGrossAmount
                            t1.TotalAllocationCommission = trans.TotalAllocationCommission
                            t1.TransactionTaxes = trans.TransactionTaxes
                            t1.LocalTaxes = trans.LocalTaxes
                            t1.AccrInt = trans.AccrInt

                            ' Equity is stored as EQT and fixed income as DBT. Any other TradeType
                            ' value is stored under its enum name.
                            If trans.SecurityTypeIndicator = TradeType.EQUITY Then
                                t1.securityTypeIndicator = "EQT"
                            ElseIf trans.SecurityTypeIndicator = TradeType.FIXED_INCOME Then
                                t1.securityTypeIndicator = "DBT"
                            Else
                                t1.securityTypeIndicator = trans.SecurityTypeIndicator.ToString
                            End If
                            t1.ChargeTaxAmount2 = trans.ChargeTaxAmount2
                        Next
                        ' Saved per message, before the file exists. A later CreateFile failure
                        ' therefore still leaves these version bumps and overwritten values in the
                        ' log.
                        UpdateOmegoLog(dr)
                    End If
                Next
            End If

            ' Every message, whatever its function, is turned into text and has its trade flag
            ' set. CompanyId is assigned before BuildMessage runs.
            For Each trans As Omgeo In v_lstMessage
                trans.CompanyId = g_CompanyID
                lstMsg.Add(trans.BuildMessage())
                ' The batch-level v_FunctionMsg decides whether a log row is added. The flag
                ' chosen below depends on each message's own FunctionOfMessage.
                If v_FunctionMsg = OmgeoAdapter.FunctionOfMessage.NEWM Then
                    Dim r As dsOmegoAdapter.FoDORDAVIOOmgeoRow = dtOmgeo.NewFoDORDAVIOOmgeoRow

                    r.MasterReference = trans.MasterReference
                    r.ClientAllocationReference = trans.ClientAllocationReference
                    r.QuantityOfBlock = trans.QuantityOfTheBlockTrade
                    r.ExecutingBroker = trans.ExecutingBroker
                    r.ClientBIC = trans.ClientBIC
                    r.TradeDateTime = trans.TradeDateAndTime
                    ' Any BuySell value other than Buy is logged as Sell.
                    If trans.BuySellIndicator = OmgeoAdapter.BuySell.Buy Then
                        r.BuySellIndicator = "Buy"
                    Else
                        r.BuySellIndicator = "Sell"
                    End If
                    r.DealPrice = trans.DealPrice
                    r.SecurityIdentifier = trans.SecurityIdentifier
                    r.SettlementDate = trans.SettlementDate
                    r.TradeCurrencyCode = trans.TradeCurrencyCode
                    r.TotalTradeAmount = trans.TotalTradeAmount
                    r.TotalBlockCommission = trans.TotalBlockCommission
                    r.PartyFundName = trans.PartyFundName
                    r.AccountID = trans.AccountID
                    r.AlertCountryCode = trans.AlertCountryCode
                    r.AlertSecurityType = trans.AlertSecurityType
                    r.AlertClearingMethod = trans.AlertClearingMethod
                    r.AllocationQuantity = trans.AllocationQuantity
                    r.AllocationNetAmount = trans.AllocationNetAmount
                    r.AllocationGrossAmount = trans.AllocationGrossAmount
                    r.TotalAllocationCommission = trans.TotalAllocationCommission
                    r.TransactionTaxes = trans.TransactionTaxes
                    r.LocalTaxes = trans.LocalTaxes
                    r.AccrInt = trans.AccrInt
                    r.LastModified = Date.Now

                    ' OmgeoMatchFlag is only a starting value here. Every branch of the If that
                    ' follows replaces it, and REPC is logged for any function that is neither
                    ' NEWM nor CAND.
                    Dim OMGEOFlag As String = OmgeoMatchFlag
                    If trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.NEWM Then
                        r.FunctionOfMessage = "NEWM"
                        OMGEOFlag = "RN"
                    ElseIf trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.CAND Then
                        r.FunctionOfMessage = "CAND"
                        OMGEOFlag = "RC"
                    Else
                        r.FunctionOfMessage = "REPC"
                        OMGEOFlag = "RA"
                    End If

                    ' This sets the sent flag written to the trade: RN for NEWM, RA for REPC,
                    ' and RC for CAND. The responses then move it on to its final or failed
                    ' state.
                    If trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.NEWM Then
                        OMGEOFlag = "RN"
                    ElseIf trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.REPC Then
                        OMGEOFlag = "RA"
                    ElseIf trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.CAND Then
                        OMGEOFlag = "RC"
                    End If
                    ' The version comes from the message. GetBlockReferences gives NEWM messages
                    ' version 1, so later amends start from this logged value.
                    r.Version = trans.Version

                    ' Unlike the REPC and CAND update above, any type other than EQUITY is logged
                    ' here as DBT.
                    If trans.SecurityTypeIndicator = OmgeoAdapter.TradeType.EQUITY Then
                        r.securityTypeIndicator = "EQT"
                    Else
                        r.securityTypeIndicator = "DBT"
                    End If

                    r.ChargeTaxAmount2 = trans.ChargeTaxAmount2

                    ' The row is only staged in dtOmgeo. It reaches the database through
                    ' UpdateOmegoLog, and only once the file has been created.
                    dtOmgeo.Rows.Add(r)
                    ' The allocation reference is looked up as a bond transaction ID or an equity
                    ' order ID. A matching trade row must exist, because Rows(0) throws on an
                    ' empty table and stops the rest of the batch.
                    If trans.SecurityTypeIndicator = OmgeoAdapter.TradeType.FIXED_INCOME Then
                        Dim t1 As dsProBndFo.FoBndPositionTrnDataTable = GetBondByOrderID(trans.ClientAllocationReference)
                        t1.Rows(0).Item("OmgeoFlag") = OMGEOFlag
                        UpdateBondTrades(t1)
                    Else
                        Dim t1 As FoEqtPositionTrnDataTable = GetEquityByOrderID(trans.ClientAllocationReference)
                        t1.Rows(0).Item("OmgeoFlag") = OMGEOFlag
                        UpdateEquityTrades(t1)
                    End If

                Else
                    ' Non-NEWM batches add no log rows but still move each trade's OmgeoFlag. RA
                    ' is kept when the message function matches none of the checks below.
                    Dim OMGEOFlag As String = "RA"
                    If trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.CAND Then
                        OMGEOFlag = "RC"
                    End If

                    ' As in the NEWM branch, this decides the sent flag: RN for NEWM, RA for
                    ' REPC, RC for CAND. RA stays for any other FunctionOfMessage value.
                    If trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.NEWM Then
                        OMGEOFlag = "RN"
                    ElseIf trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.REPC Then
                        OMGEOFlag = "RA"
                    ElseIf trans.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.CAND Then
                        OMGEOFlag = "RC"
                    End If

                    ' Same trade lookup and save as in the NEWM branch. Each message costs one
                    ' read and one update of its trade table.
                    If trans.SecurityTypeIndicator = OmgeoAdapter.TradeType.FIXED_INCOME Then
                        Dim t1 As dsProBndFo.FoBndPositionTrnDataTable = GetBondByOrderID(trans.ClientAllocationReference)
                        t1.Rows(0).Item("OmgeoFlag") = OMGEOFlag
                        UpdateBondTrades(t1)
                    Else
                        Dim t1 As FoEqtPositionTrnDataTable = GetEquityByOrderID(trans.ClientAllocationReference)
                        t1.Rows(0).Item("OmgeoFlag") = OMGEOFlag
                        UpdateEquityTrades(t1)
                    End If
                End If

                'Then create xml file
            Next

            ' The file is created only after every trade in the batch has been flagged and saved.
            Dim oFile As New OmgeoFile
            ' A trailing backslash is added so the name from CreateFilename lands inside the
            ' folder. For example, a folder ending in outbound becomes outbound\ followed by the
            ' generated name.
            If v_sPath.Substring(v_sPath.Length - 1, 1) <> "\" Then
                v_sPath = v_sPath & "\"
            End If
            ' CreateFilename is built from the BIC and user ID that GetBlockReferences read from
            ' settings.
            If oFile.CreateFile(lstMsg, v_sPath & oFile.CreateFilename(v_sBIC, v_sUsername)) = True Then
                ' Only here do NEWM log rows reach the database. If the write fails, trades
                ' already carry RN but have no NEWM log entry.
                If v_FunctionMsg = OmgeoAdapter.FunctionOfMessage.NEWM Then
                    UpdateOmegoLog(dtOmgeo)
                End If

                Return True
            Else
                Return False
            End If
        End Function
#End Region

        ''' <summary>
        ''' True when the configured PRILEDOR process is running. ReadOmgeoSetting throws first if Omgeo
        ''' is disabled or not configured.
        ''' </summary>
        Public Function IsSystemReady() As Boolean Implements IOmgeoService.IsSystemReady
            Dim oSetting As OmgeoAdapter.OmgeoSettings = ReadOmgeoSetting()
            ' A new Omgeo object is created only to call IsProcessOpen with the configured process
            ' name.
            Dim oCompare As OmgeoAdapter.Omgeo = New OmgeoAdapter.Omgeo
            Return oCompare.IsProcessOpen(oSetting.OmgeoProcessName)

        End Function

#Region "Create Inband message"
        ''' <summary>
        ''' Builds one allocation message from trade values and reference data. The security row
        ''' supplies the description and currency, the currency row supplies a country ID, and that
        ''' ID picks the alert country code and clearing method from lists cached in the g_ values.
        ''' Nothing is saved here; GetBlockReferences collects the results for ComposeOutbandFile.
        ''' Net and gross amounts are made positive, and accrued interest is kept only for fixed
        ''' income.
        ''' </summary>
        Public Function CreateOutBandMessage(
                    ByVal masterReference As String, ByVal clientAllocationReference As String,
                    ByVal quantityOfBlock As Double, ByVal qCPCode As String,
                    ByVal executingBroker As String, ByVal clientBIC As String, ByVal tradeDateTime As Date,
                    ByVal buySellIndicator As BuySell, ByVal dealPrice As Double, ByVal securityIdentifier As String,
                    ByVal settlementDate As Date, ByVal tradeCurrencyCode As String, ByVal totalTradeAmount As Double,
                    ByVal totalBlockCommission As Double, ByVal settlementInstructionsSourceIndicator As SettlementInstructionsSourceTypes,
                    ByVal accountNumber As String, ByVal allocationQuantity As Double,
                    ByVal allocationNetAmount As Double, ByVal totalAllocationCommission As Double, ByVal allocationGrossAmount As Double,
                    ByVal transactionTaxes As Double, ByVal localTaxes As Double, ByVal accrInt As Double,
                    ByVal securityIdCode As String, ByVal functionOfMessage As FunctionOfMessage, ByVal version As Double, ByVal GSTCharges As Double, ByVal OtherFees As Double, ByVal securityTypeIndicator As TradeType,
                    ByVal maturityDate As Date) As Omgeo Implements IOmgeoService.CreateOutBandMessage
            Dim oMessage As OmgeoAdapter.Omgeo = New OmgeoAdapter.Omgeo()
            Dim omessageext As String
            Dim OCountryCode As String

            With oMessage
                ' Every message built here carries BatchNum 1.
                .BatchNum = 1
                .MasterReference = masterReference
                .ClientAllocationReference = clientAllocationReference

                'set matching profile name for individual trade.  If there is no value set in settings then leave it as empty for cancellation order
                Dim sOmgeoMatchingProfileName As String = FendarenUtility.GetSetting("", "OmgeoMatchingProfileName")
                ' A missing or empty setting leaves the profile name as an empty string rather
                ' than Nothing.
                If String.IsNullOrEmpty(sOmgeoMatchingProfileName) Then
                    .L2MatchingProfileName = ""
                Else
                    .L2MatchingProfileName = sOmgeoMatchingProfileName
                End If

                .QuantityOfTheBlockTrade = quantityOfBlock
                ' Broker and client BIC are trimmed, so a Nothing value throws here.
                .ExecutingBroker = executingBroker.Trim
                .ClientBIC = clientBIC.Trim
                .TradeDateAndTime = tradeDateTime
                .BuySellIndicator = buySellIndicator
                .DealPrice = dealPrice

                Dim dtaaDORDAVIOSecuritySdf = New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                dtaaDORDAVIOSecuritySdf.Connection = GetConnection()

                Dim dtaaDORDAVIOCurrencySdf = New dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter With {
                                .Connection = GetConnection()
                            }

                ' The identifier sent is the code mapped from ISIN, but the security lookup below
                ' still uses the code passed in.
                Dim qStockCode As String = ClassIntegration.GetMapStockCodeBySource_LocalCode("ISIN", securityIdentifier)
                .SecurityIdentifier = qStockCode

                Dim dtaaDORDAVIOSecuritySdfData = dtaaDORDAVIOSecuritySdf.GetDataByStockCode(securityIdentifier)
                ' omessageext is filled only when the security row is found. It then keys the
                ' country and clearing method lookups below.
                omessageext = String.Empty
                OCountryCode = String.Empty

                If dtaaDORDAVIOSecuritySdfData.Count > 0 Then
                    ' Descriptions keep only their first 35 characters; a 40-character description
                    ' keeps characters 0 to 34. Commas are then replaced with spaces.
                    If dtaaDORDAVIOSecuritySdfData(0).Description.Length > 35 Then
                        .SecurityDescription = dtaaDORDAVIOSecuritySdfData(0).Description.Substring(0, 35)
                    Else
                        .SecurityDescription = dtaaDORDAVIOSecuritySdfData(0).Description
                    End If

                    'Omgeo doesn't like comma in description
                    .SecurityDescription = .SecurityDescription.Replace(",", " ")

                    ' to process exchange code for AI 132, need to convert exch currency to country code
                    Dim stickerStockCurrency As String = dtaaDORDAVIOSecuritySdfData(0).StockCurrency

                    ' First throws if the stock currency has no currency row, so each security's
                    ' StockCurrency needs an entry in that table.
                    Dim dtaaDORDAVIOCurrencySdfData = dtaaDORDAVIOCurrencySdf.GetDataByCurrCode(stickerStockCurrency)
                    omessageext = dtaaDORDAVIOCurrencySdfData.First.qCountryID
                End If

                .SettlementDate = settlementDate
                .TradeCurrencyCode = tradeCurrencyCode
                .TotalTradeAmount = totalTradeAmount
                .TotalBlockCommission = totalBlockCommission
                .SettlementInstructionsSourceIndicator = settlementInstructionsSourceIndicator

                Dim aaDORDAVIOFundSdfAdapter = New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
                aaDORDAVIOFundSdfAdapter.Connection = FendarenCommon.GetConnection()


                ' The fund is looked up by account number. When no fund is found, PartyFundName is
                ' left unset.
                Dim dtaaDORDAVIOFundSdf As dsSDFTran.aaDORDAVIOFundSdfDataTable = aaDORDAVIOFundSdfAdapter.GetDataByCode(accountNumber)
                If dtaaDORDAVIOFundSdf.Count > 0 Then
                    ' limit the fund name to only 35 letters
                    If dtaaDORDAVIOFundSdf(0).FundName.Length > 35 Then
                        .PartyFundName = dtaaDORDAVIOFundSdf(0).FundName.Substring(0, 35)
                    Else
                        .PartyFundName = dtaaDORDAVIOFundSdf(0).FundName
                    End If

                    .PartyFundName = .PartyFundName.Replace(",", " ")      'Omgeo doesn't like comma in fund name 

                End If


                'To retrieve external code based on parent company
                Dim objMatchingEngineService As New MatchingEngineService
                ' A mapped external fund code takes priority over the local account number. Either
                ' value is upper-cased.
                Dim dtMappingExtFund As DsProGenFo.FoPRILEDORMapFundPdfDataTable = objMatchingEngineService.GetFoPRILEDORMapFundPdfByLocalCode(accountNumber)
                If dtMappingExtFund.Count > 0 Then
                    .AccountID = dtMappingExtFund(0).qExtCode.ToUpper
                Else
                    .AccountID = accountNumber.ToUpper
                End If

                'To get alert country code for a particular country
                Dim oCodes As OmgeoAdapter.OmgeoAlertCodes = New OmgeoAdapter.OmgeoAlertCodes
                ' Country codes are extracted on the first call and then reused for as long as
                ' g_AlertCoutryCodes stays set.
                If g_AlertCoutryCodes Is Nothing Then
                    g_AlertCoutryCodes = oCodes.ExtractCoutryCodes()
                End If

                ' Single needs exactly one country entry whose ISOCode equals omessageext. None or
                ' several throws, and because messages are built before any file is written, that
                ' aborts the whole GetBlockReferences batch with no trade changed.
                Dim foundCountryCode As OmgeoAdapter.CountryCode = g_AlertCoutryCodes.Where(Function(result) result.ISOCode = omessageext).Single
                .AlertCountryCode = foundCountryCode.AlertCode

                ' Any type other than EQUITY is sent as COB.
                If securityTypeIndicator = OmgeoAdapter.TradeType.EQUITY Then
                    .AlertSecurityType = "EQU"
                Else
                    .AlertSecurityType = "COB"
                End If

                'To get alert country code for a particular alert clearing method
                If g_AlertMethodByCountry Is Nothing Then
                    g_AlertMethodByCountry = oCodes.ExtractAlertMethodByCountry()
                End If

                ' The new instance is replaced by First, which throws when no entry has this
                ' country with the EQU flag (equities) or the CorpFI flag (other types).
                Dim foundAlert As New OmgeoAdapter.AlertMethodByCountry
                If securityTypeIndicator = OmgeoAdapter.TradeType.EQUITY Then
                    foundAlert = g_AlertMethodByCountry.Where(Function(a) a.Code = omessageext And a.EQU).First
                Else
                    foundAlert = g_AlertMethodByCountry.Where(Function(a) a.Code = omessageext And a.CorpFI).First
                End If

                'to set alert clearing method
                If Not omessageext = "AU" And Not omessageext = "MY" And securityTypeIndicator = OmgeoAdapter.TradeType.FIXED_INCOME Then
                    .AlertClearingMethod = "EURO_CLEAR"
                Else
                    .AlertClearingMethod = foundAlert.AlertMethod
                End If

                .AllocationQuantity = allocationQuantity
                ' Net and gross go out as absolute values, so a net of -1500.25 is sent as
                ' 1500.25. Commission and taxes keep their sign.
                .AllocationNetAmount = Math.Abs(allocationNetAmount)
                .AllocationGrossAmount = Math.Abs(allocationGrossAmount)
                .TotalAllocationCommission = totalAllocationCommission
                .TransactionTaxes = transactionTaxes
                .LocalTaxes = localTaxes

                ' Equity messages leave AccrInt unset, whatever value was passed in.
                If securityTypeIndicator = OmgeoAdapter.TradeType.FIXED_INCOME Then
                    .AccrInt = accrInt
                End If

                .UserDefinedAdditionalTextForSecurityID = securityIdCode
                .FunctionOfMessage = functionOfMessage
                .Version = version

                If securityTypeIndicator = OmgeoAdapter.TradeType.EQUITY Then

                    ' For equities, the counterparty's country decides the second charge. MY sends
                    ' GSTCharges as LADT; other countries send OtherFees as OTHR only when it is
                    ' above zero. Bonds get neither charge.
                    If FendarenUtility.GetDesc("qCountry", "aaDORDAVIOCounterPartySdf", "qCPCode", qCPCode, "") = "MY" Then
                        .ChargeTaxType2 = "LADT"
                        .ChargeTaxAmount2 = GSTCharges
                    Else
                        If OtherFees > 0 Then
                            .ChargeTaxType2 = "OTHR"
                            .ChargeTaxAmount2 = OtherFees
                        End If
                    End If


                End If

                .SecurityTypeIndicator = securityTypeIndicator
                .LotSize = securityTypeIndicator

                .MaturityDate = maturityDate
            End With
            Return oMessage

        End Function
#End Region

#Region "Read equity trades and send Inband Message"
        ''' <summary>
        ''' "All" returns every equity position row. Any other value is used as the OmgeoFlag
        ''' filter, together with OmgeoUploadTag. GetBlockReferences joins two of these calls, for
        ''' example MF and FN for new messages.
        ''' </summary>
        Function GetEquityTrades(ByVal OmgeoFlag As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IOmgeoService.GetEquityTrades

            Dim c_adpPosition As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }

            Dim v_dtTransaction As New FoEqtPositionTrnDataTable

            If OmgeoFlag = "All" Then
                v_dtTransaction = c_adpPosition.GetData()
            Else
                v_dtTransaction = c_adpPosition.GetDataByUploadTagForOmgeo(OmgeoUploadTag, OmgeoFlag)
            End If

            Return v_dtTransaction
        End Function

        ''' <summary>
        ''' Trades pending cancellation are those with upload tag C and flag PC or FC. The FC result
        ''' is merged into the PC table so callers get one table.
        ''' </summary>
        Private Function GetEquityTradesOmgeoPendingCancel() As DsProEqtFo.FoEqtPositionTrnDataTable

            Dim c_adpPosition As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }

            Dim v_dtTransaction As New FoEqtPositionTrnDataTable
            v_dtTransaction = c_adpPosition.GetDataByUploadTagForOmgeo("C", "PC")
            v_dtTransaction.Merge(c_adpPosition.GetDataByUploadTagForOmgeo("C", "FC"))

            Return v_dtTransaction
        End Function
        ''' <summary>
        ''' Bond counterpart of the equity pending-cancel query. The bond query takes the extra tag
        ''' AC before C.
        ''' </summary>
        Private Function GetBondTradesOmgeoPendingCancel() As dsProBndFo.FoBndPositionTrnDataTable
            Dim c_adpPosition As New Global.RiskkSvc.dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }

            Dim v_dtTransaction As New dsProBndFo.FoBndPositionTrnDataTable
            v_dtTransaction = c_adpPosition.GetDataByUploadTagForOmgeo("AC", "C", "PC")
            v_dtTransaction.Merge(c_adpPosition.GetDataByUploadTagForOmgeo("AC", "C", "FC"))

            Return v_dtTransaction
        End Function

        ''' <summary>
        ''' Saves every added, changed or deleted row through the adapter and returns the number of
        ''' rows affected. ComposeOutbandFile calls it once per message.
        ''' </summary>
        Function UpdateEquityTrades(ByVal v_dtTable As FoEqtPositionTrnDataTable) As Integer Implements IOmgeoService.UpdateEquityTrades
            Dim v_daPosition As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }

            Return v_daPosition.Update(v_dtTable)
        End Function

        ''' <summary>
        ''' Builds a minimal cancellation message. References, broker and client BIC are copied
        ''' without trimming, CancellationIndicator is set to True, and nothing is written to a file
        ''' or the log.
        ''' </summary>
        Function SubmitCancellationMessage(ByVal masterReference As String, ByVal clientAllocationReference As String,
                                           ByVal executingBroker As String, ByVal clientBIC As String,
                                           ByVal cancellationIndicator As Boolean) As Omgeo Implements IOmgeoService.SubmitCancellationMessage
            Dim oMessage As OmgeoAdapter.Omgeo = New OmgeoAdapter.Omgeo()
            With oMessage
                .BatchNum = 1
                .MasterReference = masterReference
                .ClientAllocationReference = clientAllocationReference
                .ExecutingBroker = executingBroker
                .ClientBIC = clientBIC
                .CancellationIndicator = True

            End With
            Return oMessage

        End Function
#End Region

#Region "Read bond trades and send Inband Message"
        ''' <summary>
        ''' Same as GetEquityTrades, except that the bond query takes both upload tags along with
        ''' the flag.
        ''' </summary>
        Function GetBondTrades(ByVal OmgeoFlag As String) As dsProBndFo.FoBndPositionTrnDataTable Implements IOmgeoService.GetBondTrades

            Dim c_adpPosition As New Global.RiskkSvc.dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }

            Dim v_dtTransaction As New dsProBndFo.FoBndPositionTrnDataTable

            If OmgeoFlag = "All" Then
                v_dtTransaction = c_adpPosition.GetData()
            Else
                v_dtTransaction = c_adpPosition.GetDataByUploadTagForOmgeo(OmgeoUploadTag, OmgeoUploadTagBond, OmgeoFlag)
            End If

            Return v_dtTransaction
        End Function

        ''' <summary>
        ''' Saves changed bond rows and returns the number of rows affected. Used for the flag
        ''' changes on both the send and receive paths.
        ''' </summary>
        Function UpdateBondTrades(ByVal v_dtTable As dsProBndFo.FoBndPositionTrnDataTable) As Integer Implements IOmgeoService.UpdateBondTrades
            Dim v_daPosition As New Global.RiskkSvc.dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }

            Return v_daPosition.Update(v_dtTable)
        End Function
#End Region

#Region "FoDORDAVIOOmgeo data table"

        ''' <summary>
        ''' Inserts staged rows and updates changed ones in FoDORDAVIOOmgeo. ComposeOutbandFile uses
        ''' it both for new NEWM rows and for REPC or CAND version bumps.
        ''' </summary>
        Function UpdateOmegoLog(ByVal v_dtTable As dsOmegoAdapter.FoDORDAVIOOmgeoDataTable) As Integer Implements IOmgeoService.UpdateOmegoLog
            Dim daFoDORDAVIOOmgeo As New Global.RiskkSvc.dsOmegoAdapterTableAdapters.FoDORDAVIOOmgeoTableAdapter With {
                .Connection = GetConnection()
            }

            Return daFoDORDAVIOOmgeo.Update(v_dtTable)
        End Function

        ''' <summary>
        ''' "All" returns the whole log; any other value returns the rows for that allocation
        ''' reference. Callers either take the highest Version among them or work on the first row.
        ''' </summary>
        Function GetOmgeoLogs(ByVal v_sAllocationReference As String) As dsOmegoAdapter.FoDORDAVIOOmgeoDataTable Implements IOmgeoService.GetOmgeoLogs
            Dim daFoDORDAVIOOmgeo As New Global.RiskkSvc.dsOmegoAdapterTableAdapters.FoDORDAVIOOmgeoTableAdapter With {
                .Connection = GetConnection()
            }
            Dim tbFoDORDAVIOOmgeo As New dsOmegoAdapter.FoDORDAVIOOmgeoDataTable

            If v_sAllocationReference = "All" Then
                tbFoDORDAVIOOmgeo = daFoDORDAVIOOmgeo.GetData()
            Else
                tbFoDORDAVIOOmgeo = daFoDORDAVIOOmgeo.GetDataByClientAllocationReference(v_sAllocationReference)
            End If
            Return tbFoDORDAVIOOmgeo
        End Function
#End Region

#Region "Populating Allocate Orders list"
        ''' <summary>
        ''' Sends the selected blocks. The function text picks both the message function and which
        ''' trade flags qualify: REPC takes PA and FA, CAND takes the pending-cancel rows, and
        ''' anything else is sent as NEWM from MF and FN. Every qualifying allocation row of each
        ''' distinct block becomes one message, and ComposeOutbandFile writes them to the outbound
        ''' folder. r_bOrderSent matches the return value on every normal return.
        ''' </summary>
        Public Function GetBlockReferences(v_sBlockReference As List(Of String), ByVal v_sTradeType As String, ByVal v_sMachineName As String, ByRef r_bOrderSent As Boolean, ByVal v_FunctionMessage As String) As Boolean Implements IOmgeoService.GetBlockReferences
            ' Duplicate block references are removed so each block is sent once; B1, B1, B2 gives
            ' two blocks.
            Dim lstBlockRefNo As List(Of String) = v_sBlockReference.Distinct.ToList

            ' Any text other than REPC or CAND sends NEWM.
            Dim v_function As OmgeoAdapter.FunctionOfMessage = OmgeoAdapter.FunctionOfMessage.NEWM

            If v_FunctionMessage = "REPC" Then
                v_function = OmgeoAdapter.FunctionOfMessage.REPC
            ElseIf v_FunctionMessage = "CAND" Then
                v_function = OmgeoAdapter.FunctionOfMessage.CAND
            End If

            ' An empty list returns before settings are read, so a disabled setup raises no
            ' exception in that case.
            If lstBlockRefNo.Count <= 0 Then
                r_bOrderSent = False
                Return False
            End If


            ' The query flag is derived from the same text as the function, so the message
            ' function and the selected trade state always match.
            Dim strOmgeoFlag As String = String.Empty
            If v_FunctionMessage = "REPC" Then
                strOmgeoFlag = "PA"
            ElseIf v_FunctionMessage = "CAND" Then
                strOmgeoFlag = "PC"
            Else
                strOmgeoFlag = "MF"
            End If

            Dim tbOmgeoInBand As New List(Of Omgeo)
            Dim oSetting As OmgeoSettings = ReadOmgeoSetting()
            ' Only the text EQU selects equity rows; any other trade type reads bond rows.
            If v_sTradeType = "EQU" Then
                Dim tbEquity As List(Of FoEqtPositionTrnRow)
                If strOmgeoFlag = "PC" Then
                    tbEquity = GetEquityTradesOmgeoPendingCancel().ToList
                ElseIf strOmgeoFlag = "PA" Then
                    ' Union joins the rows from the two flag queries into one list before blocks
                    ' are matched.
                    tbEquity = GetEquityTrades("PA").Union(GetEquityTrades("FA")).ToList
                Else
                    tbEquity = GetEquityTrades("MF").Union(GetEquityTrades("FN")).ToList
                End If

                For Each blockRef As String In lstBlockRefNo
                    ' Totals over the rows sharing an OrderGrpID. AlloQty and BrokerageFee are
                    ' summed with their sign, and gross proceeds as absolute values. For example,
                    ' allocations of 300 and 200 shares with gross proceeds of -1000 and -700 give
                    ' OrderQty 500 and GrossProceed 1700.
                    Dim columnsToSum = tbEquity.Where(Function(q) q.OrderGrpID = blockRef).GroupBy(Function(r) r.OrderGrpID).Select(Function(r) New With {.equity = r, .OrderQty = r.Sum(Function(x) x.AlloQty), .GrossProceed = r.Sum(Function(x) Math.Abs(x.GrossProceed)), .BrokerageFee = r.Sum(Function(x) x.BrokerageFee)}).ToList.FirstOrDefault
                    ' FirstOrDefault returns Nothing when no qualifying row carries this block
                    ' reference, and the block is then skipped without error.
                    If Not columnsToSum Is Nothing Then
                        For Each foundBlcok As FoEqtPositionTrnRow In tbEquity.Where(Function(q) q.OrderGrpID = blockRef)
                            Dim buyOrSell As BuySell
                            ' Only qTrnCode SS is a sell; every other code is sent as a buy.
                            If foundBlcok.qTrnCode = "SS" Then
                                buyOrSell = BuySell.Sell
                            Else
                                buyOrSell = BuySell.Buy
                            End If
                            ' New messages start at version 1. Amend and cancel use one more than
                            ' the highest logged Version, so logged versions 1 and 2 give 3. This
                            ' needs at least one log row for the order, because Max throws on an
                            ' empty set.
                            Dim version As Integer = 1
                            If v_FunctionMessage = "REPC" OrElse v_FunctionMessage = "CAND" Then
                                version = GetOmgeoLogs(foundBlcok.qOrderID).Max(Function(r) r.Version) + 1
                            End If
                            ' Block quantity is the absolute summed AlloQty, and gross and
                            ' commission are the block totals. StampDuty fills transaction taxes,
                            ' ClearingFee fills local taxes, accrued interest is 0, VAT fills the
                            ' GST slot, and Date.Now is passed as maturityDate.
                            tbOmgeoInBand.Add(CreateOutBandMessage(foundBlcok.OrderGrpID, foundBlcok.qOrderID, Math.Abs(CDbl(columnsToSum.OrderQty)), foundBlcok.qCPCode, GetDesc("BICCode", "aaDORDAVIOCounterPartySdf", "qCPCode", foundBlcok.qCPCode, ""), oSetting.BIC, foundBlcok.TradeDate, buyOrSell, foundBlcok.AlloPrice, foundBlcok.qStockCode, foundBlcok.SettleDate, foundBlcok.SettCurrency, columnsToSum.GrossProceed, columnsToSum.BrokerageFee, OmgeoAdapter.SettlementInstructionsSourceTypes.Physical, foundBlcok.qFundCode, Math.Abs(CDbl(foundBlcok.AlloQty)), Math.Abs(CDbl(foundBlcok.NetProceed)), foundBlcok.BrokerageFee, foundBlcok.GrossProceed, foundBlcok.StampDuty, foundBlcok.ClearingFee, 0D, "ISIN", v_function, version, foundBlcok.VAT, foundBlcok.OtherFee, OmgeoAdapter.TradeType.EQUITY, Date.Now))
                        Next
                    End If
                Next
            Else
                Dim tbFoBndPositionTrn As New List(Of dsProBndFo.FoBndPositionTrnRow)
                If strOmgeoFlag = "PC" Then
                    tbFoBndPositionTrn = GetBondTradesOmgeoPendingCancel().ToList
                ElseIf strOmgeoFlag = "PA" Then
                    tbFoBndPositionTrn = GetBondTrades("PA").Union(GetBondTrades("FA")).ToList
                Else
                    tbFoBndPositionTrn = GetBondTrades("MF").Union(GetBondTrades("FN")).ToList
                End If

                For Each blockRef As String In lstBlockRefNo
                    ' Bond blocks are keyed by qBndTrnID, so a block is the set of rows sharing
                    ' one transaction ID. Face value is summed with its sign and proceeds as
                    ' absolute values.
                    Dim columnsToSum = tbFoBndPositionTrn.Where(Function(q) q.qBndTrnID = blockRef).GroupBy(Function(r) r.qBndTrnID).Select(Function(r) New With {.equity = r, .OrderUnitFaceValue = r.Sum(Function(x) x.FaceValue), .Proceed = r.Sum(Function(x) Math.Abs(x.Proceed))}).ToList.FirstOrDefault
                    If Not columnsToSum Is Nothing Then
                        For Each foundBlcok As dsProBndFo.FoBndPositionTrnRow In tbFoBndPositionTrn.Where(Function(q) q.qBndTrnID = blockRef)
                            Dim buyOrSell As BuySell
                            ' Only qTrnCode BS is a sell; every other code is sent as a buy.
                            If foundBlcok.qTrnCode = "BS" Then
                                buyOrSell = BuySell.Sell
                            Else
                                buyOrSell = BuySell.Buy
                            End If
                            Dim version As Integer = 1
                            If v_FunctionMessage = "REPC" OrElse v_FunctionMessage = "CAND" Then
                                version = GetOmgeoLogs(foundBlcok.qBndTrnID).Max(Function(r) r.Version) + 1
                            End If

                            ' qBndTrnID fills both the master and allocation references, FaceValue
                            ' fills the quantity, and PayDate the settlement date. Commission,
                            ' taxes and GST are 0. Net proceeds are passed with their sign and
                            ' made absolute later, and accrued interest is made positive here.
                            tbOmgeoInBand.Add(CreateOutBandMessage(foundBlcok.qBndTrnID, foundBlcok.qBndTrnID, Math.Abs(CDbl(columnsToSum.OrderUnitFaceValue)), foundBlcok.qCPCode, GetDesc("BICCode", "aaDORDAVIOCounterPartySdf", "qCPCode", foundBlcok.qCPCode, ""), oSetting.BIC, foundBlcok.TradeDate, buyOrSell, foundBlcok.Price, foundBlcok.qStockCode, foundBlcok.PayDate, foundBlcok.SettCurrency, columnsToSum.Proceed, 0D, OmgeoAdapter.SettlementInstructionsSourceTypes.Physical, foundBlcok.qFundCode, Math.Abs(CDbl(foundBlcok.FaceValue)), foundBlcok.Proceed, 0D, Math.Abs(CDbl(foundBlcok.Proceed)), 0D, 0D, Math.Abs(CDbl(foundBlcok.AccInt)), "ISIN", v_function, version, 0D, foundBlcok.OtherFees, OmgeoAdapter.TradeType.FIXED_INCOME, foundBlcok.MaturityDate))
                        Next
                    End If
                Next
            End If

            Dim v_sFolder As String = String.Empty

            ' The outbound folder sits under OmgeoPath whether or not the setting ends in a
            ' backslash; omgeo and omgeo\ both give omgeo\outbound. The folder is created if
            ' missing so CreateFile has a target.
            If Not oSetting.OmgeoPath.Trim.Last = "\" Then
                v_sFolder = oSetting.OmgeoPath.Trim() & "\outbound"
            Else
                v_sFolder = oSetting.OmgeoPath.Trim() & "outbound"
            End If
            If Not Directory.Exists(v_sFolder) Then
                Directory.CreateDirectory(v_sFolder)
            End If

            ' Messages for all blocks are built before anything is written, so a lookup failure in
            ' CreateOutBandMessage leaves every trade unchanged.
            r_bOrderSent = ComposeOutbandFile(tbOmgeoInBand, v_sFolder, oSetting.BIC, oSetting.OmgeoUserID, v_function)
            Return r_bOrderSent

        End Function

#End Region

#Region "Update Tables for Response Messages"
        ''' <summary>
        ''' Applies response messages. Each one finds its trade by allocation reference, moves the
        ''' trade's OmgeoFlag from a sent value to its next state, saves it at once, and then sets
        ''' Validated on the first log row for that reference.
        ''' </summary>
        Sub UpdateTablesForResponseMessages(ByVal v_sPath As String)
            Dim lstInMessage As IEnumerable(Of OmgeoAdapter.OmgeoResponse) = ReadResponseMessages(v_sPath)
            Dim daFoEqtPositionTrn As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }
            Dim tbFoEqtPositionTrn As New FoEqtPositionTrnDataTable

            Dim daFoBndPositionTrn As New Global.RiskkSvc.dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }
            Dim tbFoBndPositionTrn As New dsProBndFo.FoBndPositionTrnDataTable

            ' An empty read returns before any trade is touched; the adapters above are built
            ' either way.
            If lstInMessage.Count <= 0 Then
                Return
            End If
            'Update Equity for Response File
            For Each msg As OmgeoAdapter.OmgeoResponse In lstInMessage
                ' Substring(0, 3) throws for a reference shorter than three characters. Any prefix
                ' other than SOR is treated as a bond.
                If msg.ClientAllocationReference.Substring(0, 3) = "SOR" Then ' equity
                    tbFoEqtPositionTrn = daFoEqtPositionTrn.GetDataByOrderID(msg.ClientAllocationReference)
                    ' TypeIndicator 1 moves RN or RM to FN, RA, RB or RD to FA, and RC to FC. Any
                    ' other flag is left as it is, but the row is still saved.
                    If msg.TypeIndicator = 1 Then
                        ' The trade must exist, because indexing row 0 of an empty result throws
                        ' and skips the remaining messages.
                        If tbFoEqtPositionTrn(0).OmgeoFlag = "RN" OrElse tbFoEqtPositionTrn(0).OmgeoFlag = "RM" Then ' RN, RM Sent
                            tbFoEqtPositionTrn(0).OmgeoFlag = "FN"
                        ElseIf tbFoEqtPositionTrn(0).OmgeoFlag = "RA" OrElse tbFoEqtPositionTrn(0).OmgeoFlag = "RB" OrElse tbFoEqtPositionTrn(0).OmgeoFlag = "RD" Then
                            tbFoEqtPositionTrn(0).OmgeoFlag = "FA"
                        ElseIf tbFoEqtPositionTrn(0).OmgeoFlag = "RC" Then
                            tbFoEqtPositionTrn(0).OmgeoFlag = "FC"
                        End If
                    Else
                        ' Any TypeIndicator other than 1 moves RC to C, RD to PC, and RM or RB to
                        ' PA. Every other flag, including RN and RA, becomes M through
                        ' OmgeoMatchFlag.
                        If tbFoEqtPositionTrn(0).OmgeoFlag = "RC" Then
                            tbFoEqtPositionTrn(0).OmgeoFlag = "C"
                        ElseIf tbFoEqtPositionTrn(0).OmgeoFlag = "RD" Then
                            tbFoEqtPositionTrn(0).OmgeoFlag = "PC"
                        ElseIf tbFoEqtPositionTrn(0).OmgeoFlag = "RM" OrElse tbFoEqtPositionTrn(0).OmgeoFlag = "RB" Then
                            tbFoEqtPositionTrn(0).OmgeoFlag = "PA"
                        Else
                            tbFoEqtPositionTrn(0).OmgeoFlag = OmgeoMatchFlag
                        End If
                    End If

                    UpdateEquityTrades(tbFoEqtPositionTrn)
                    'update valid / invalid flag on Omgeo table too

                Else ' bond
                    ' Bonds follow the same flag rules, applied to the row found by bond
                    ' transaction ID.
                    tbFoBndPositionTrn = daFoBndPositionTrn.GetDataByBndTrnID(msg.ClientAllocationReference)
                    If msg.TypeIndicator = 1 Then
                        If tbFoBndPositionTrn(0).OmgeoFlag = "RN" OrElse tbFoBndPositionTrn(0).OmgeoFlag = "RM" Then ' RN, RM Sent
                            tbFoBndPositionTrn(0).OmgeoFlag = "FN"
                        ElseIf tbFoBndPositionTrn(0).OmgeoFlag = "RA" OrElse tbFoBndPositionTrn(0).OmgeoFlag = "RB" OrElse tbFoBndPositionTrn(0).OmgeoFlag = "RD" Then
                            tbFoBndPositionTrn(0).OmgeoFlag = "FA"
                        ElseIf tbFoBndPositionTrn(0).OmgeoFlag = "RC" Then
                            tbFoBndPositionTrn(0).OmgeoFlag = "FC"
                        End If
                    Else
                        If tbFoBndPositionTrn(0).OmgeoFlag = "RC" Then
                            tbFoBndPositionTrn(0).OmgeoFlag = "C"
                        ElseIf tbFoBndPositionTrn(0).OmgeoFlag = "RD" Then
                            tbFoBndPositionTrn(0).OmgeoFlag = "PC"
                        ElseIf tbFoBndPositionTrn(0).OmgeoFlag = "RM" OrElse tbFoBndPositionTrn(0).OmgeoFlag = "RB" Then
                            tbFoBndPositionTrn(0).OmgeoFlag = "PA"
                        Else
                            tbFoBndPositionTrn(0).OmgeoFlag = OmgeoMatchFlag
                        End If
                    End If

                    UpdateBondTrades(tbFoBndPositionTrn)
                    'update valid / invalid flag on Omgeo table too

                End If

                'FoDORDAVIOOmgeo table update
                Dim tbFoDORDAVIOOmgeo As dsOmegoAdapter.FoDORDAVIOOmgeoDataTable = GetOmgeoLogs(msg.ClientAllocationReference)

                ' Only the first log row for the reference is updated. Invalid sets Validated to
                ' False, and any other TypeIndicator sets it to True.
                If tbFoDORDAVIOOmgeo.Count > 0 Then
                    If msg.TypeIndicator = ValidInvalidResponse.Invalid Then ' invalid
                        tbFoDORDAVIOOmgeo(0).Validated = False
                    Else
                        tbFoDORDAVIOOmgeo(0).Validated = True
                    End If
                    UpdateOmegoLog(tbFoDORDAVIOOmgeo)
                End If
            Next
        End Sub
#End Region

#Region "Update Tables for Inbound Messages"
        ''' <summary>
        ''' Applies match status messages. A trade changes only from M or C, and only for the status
        ''' pairs listed below. MatchAgreedStatus in the log is set from the same status whenever
        ''' the reference has log rows.
        ''' </summary>
        Sub UpdateTablesForInboundMessages(ByVal v_sPath As String)
            Dim lstInMessage As IEnumerable(Of OmgeoAdapter.OmgeoInboundStatus) = ReadInboundStatusMessages(v_sPath)

            Dim daFoEqtPositionTrn As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }
            Dim tbFoEqtPositionTrn As New FoEqtPositionTrnDataTable

            Dim daFoBndPositionTrn As New Global.RiskkSvc.dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }
            Dim tbFoBndPositionTrn As New dsProBndFo.FoBndPositionTrnDataTable

            If lstInMessage.Count <= 0 Then
                Return
            End If
            'Update Equity for Inbound too
            For Each msg As OmgeoAdapter.OmgeoInboundStatus In lstInMessage
                ' Stops the trade table from being saved when the status and current flag fit no
                ' rule.
                Dim tbUpdate As Boolean = False
                If msg.ClientAllocationReference.Substring(0, 3) = "SOR" Then ' equity
                    tbFoEqtPositionTrn = daFoEqtPositionTrn.GetDataByOrderID(msg.ClientAllocationReference)
                    ' From M, status 3 gives M1 and status 2 gives D. From C, status 0 gives C2
                    ' and status 1 gives C1. A trade at M with status 0 stays at M and is not
                    ' saved.
                    If msg.MatchAgreedStatus = 3 AndAlso tbFoEqtPositionTrn(0).OmgeoFlag = OmgeoMatchFlag Then ' match
                        tbFoEqtPositionTrn(0).OmgeoFlag = "M1"
                        tbUpdate = True
                    ElseIf msg.MatchAgreedStatus = 0 AndAlso tbFoEqtPositionTrn(0).OmgeoFlag = "C" Then
                        tbFoEqtPositionTrn(0).OmgeoFlag = "C2"
                        tbUpdate = True
                    ElseIf msg.MatchAgreedStatus = 1 AndAlso tbFoEqtPositionTrn(0).OmgeoFlag = "C" Then
                        tbFoEqtPositionTrn(0).OmgeoFlag = "C1"
                        tbUpdate = True
                    ElseIf msg.MatchAgreedStatus = 2 AndAlso tbFoEqtPositionTrn(0).OmgeoFlag = OmgeoMatchFlag Then
                        tbFoEqtPositionTrn(0).OmgeoFlag = "D"
                        tbUpdate = True
                    End If

                    If tbUpdate = True Then
                        UpdateEquityTrades(tbFoEqtPositionTrn)
                        'update valid / invalid flag on Omgeo table too
                    End If
                Else ' bond
                    ' Bonds use the same status rules. As in the equity branch, the first row must
                    ' exist or indexing it throws.
                    tbFoBndPositionTrn = daFoBndPositionTrn.GetDataByBndTrnID(msg.ClientAllocationReference)
                    If msg.MatchAgreedStatus = 3 AndAlso tbFoBndPositionTrn(0).OmgeoFlag = OmgeoMatchFlag Then ' match
                        tbFoBndPositionTrn(0).OmgeoFlag = "M1"
                        tbUpdate = True
                    ElseIf msg.MatchAgreedStatus = 0 AndAlso tbFoBndPositionTrn(0).OmgeoFlag = "C" Then
                        tbFoBndPositionTrn(0).OmgeoFlag = "C2"
                        tbUpdate = True
                    ElseIf msg.MatchAgreedStatus = 1 AndAlso tbFoBndPositionTrn(0).OmgeoFlag = "C" Then
                        tbFoBndPositionTrn(0).OmgeoFlag = "C1"
                        tbUpdate = True
                    ElseIf msg.MatchAgreedStatus = 2 AndAlso tbFoBndPositionTrn(0).OmgeoFlag = OmgeoMatchFlag Then
                        tbFoBndPositionTrn(0).OmgeoFlag = "D"
                        tbUpdate = True
                    End If

                    If tbUpdate = True Then
                        UpdateBondTrades(tbFoBndPositionTrn)
                        'update valid / invalid flag on Omgeo table too
                    End If
                End If

                'FoDORDAVIOOmgeo table update
                Dim tbFoDORDAVIOOmgeo As dsOmegoAdapter.FoDORDAVIOOmgeoDataTable = GetOmgeoLogs(msg.ClientAllocationReference)
                ' Match stores M, CancellationAgreed stores CANA, CancellationDisagreed stores
                ' CAND, and Unmatch stores DISQ. Other statuses leave the text as it is, and
                ' UpdateOmegoLog still runs.
                If tbFoDORDAVIOOmgeo.Count > 0 Then
                    If msg.MatchAgreedStatus = OmgeoAdapter.TradeDetailStatusIndicator.Match Then 'Match
                        tbFoDORDAVIOOmgeo(0).MatchAgreedStatus = OmgeoMatchFlag
                    ElseIf msg.MatchAgreedStatus = OmgeoAdapter.TradeDetailStatusIndicator.CancellationAgreed Then
                        tbFoDORDAVIOOmgeo(0).MatchAgreedStatus = "CANA"
                    ElseIf msg.MatchAgreedStatus = OmgeoAdapter.TradeDetailStatusIndicator.CancellationDisagreed Then
                        tbFoDORDAVIOOmgeo(0).MatchAgreedStatus = "CAND"
                    ElseIf msg.MatchAgreedStatus = OmgeoAdapter.TradeDetailStatusIndicator.Unmatch Then
                        tbFoDORDAVIOOmgeo(0).MatchAgreedStatus = "DISQ"
                    End If
                    UpdateOmegoLog(tbFoDORDAVIOOmgeo)
                End If
            Next
        End Sub
#End Region

#Region "Get GetEquityByOrderID"
        ''' <summary>
        ''' Returns the equity rows whose order ID matches. ComposeOutbandFile uses it to reach the
        ''' trade behind an allocation reference.
        ''' </summary>
        Function GetEquityByOrderID(ByVal v_sOrderID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim daFoEqtPositionTrn As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }

            Dim dtFvEqtPositionTrn As FoEqtPositionTrnDataTable = daFoEqtPositionTrn.GetDataByOrderID(v_sOrderID)

            Return dtFvEqtPositionTrn
        End Function
        ''' <summary>
        ''' Bond counterpart, keyed by bond transaction ID because bond allocations use qBndTrnID as
        ''' their reference.
        ''' </summary>
        Function GetBondByOrderID(ByVal v_sOrderID As String) As dsProBndFo.FoBndPositionTrnDataTable

            Dim daFoBndPositionTrn As New Global.RiskkSvc.dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter With {
                .Connection = GetConnection()
            }

            Dim dtFoBndPositionTrn As dsProBndFo.FoBndPositionTrnDataTable = daFoBndPositionTrn.GetDataByBndTrnID(v_sOrderID)

            Return dtFoBndPositionTrn

        End Function
#End Region

#Region "Read All Inbound Messages"
        ''' <summary>
        ''' Reads settings, which throws if Omgeo is disabled or incomplete, and makes sure the log
        ''' and inbound folders exist under OmgeoPath. Responses are then applied before inbound
        ''' statuses, so a trade a response just moved to M can move on to M1 or D in the same run.
        ''' </summary>
        Sub ReadAllInboundMessages() Implements IOmgeoService.ReadAllInboundMessages
            Dim oSetting As OmgeoSettings = ReadOmgeoSetting()
            Dim v_sFolder As String = String.Empty
            If Not oSetting.OmgeoPath.Trim.Last = "\" Then
                v_sFolder = oSetting.OmgeoPath.Trim() & "\"
            Else
                v_sFolder = oSetting.OmgeoPath.Trim()
            End If
            If Not Directory.Exists(v_sFolder & "log") Then
                'create the log folder 
                Directory.CreateDirectory(v_sFolder & "log")
            End If
            If Not Directory.Exists(v_sFolder & "inbound") Then
                Directory.CreateDirectory(v_sFolder & "inbound")
            End If
            ' Responses are read from the inbound\log subfolder, and status messages from inbound
            ' itself.
            UpdateTablesForResponseMessages(v_sFolder & "inbound\log")
            UpdateTablesForInboundMessages(v_sFolder & "inbound")
        End Sub
#End Region

#Region "Read Omgeo Setting"
        ''' <summary>
        ''' Gate for every Omgeo path. It throws when the company-level OmgeoEnabled setting is
        ''' exactly False, then loads the GLOBAL settings. Single throws if any required name is
        ''' missing or repeated. Path, BIC and user ID must be non-blank, or an exception naming the
        ''' setting is thrown.
        ''' </summary>
        Function ReadOmgeoSetting() As OmgeoAdapter.OmgeoSettings

            If FendarenUtility.GetSetting(g_CompanyID, "OmgeoEnabled") = "False" Then
                Throw New Exception("Please enable Omgeo from Global setting")
            End If

            Dim t1 As dsClSetting._SettingDataTable
            Dim da1 As New Global.RiskkSvc.dsClSettingTableAdapters._SettingTableAdapter With {
                .Connection = GetConnection()
            }
            t1 = da1.GetDataByType("GLOBAL")

            Dim oSetting As New OmgeoSettings()
            With oSetting
                ' This GLOBAL OmgeoEnabled value is stored but not checked; only the company-level
                ' check above blocks a disabled setup.
                .OmgeoEnabled = Convert.ToBoolean(t1.Single(Function(r) r.S_Name = "OmgeoEnabled").S_Value)
                .OmgeoProcessName = t1.Single(Function(r) r.S_Name = "OmgeoPRILEDORProcessName").S_Value
                ' ReadInterval must parse as an integer, or Convert throws.
                .Interval = Convert.ToInt32(t1.Single(Function(r) r.S_Name = "ReadInterval").S_Value)
                .OmgeoPath = t1.Single(Function(r) r.S_Name = "OmgeoPath").S_Value
                If String.IsNullOrWhiteSpace(oSetting.OmgeoPath) Then
                    Throw New Exception("The path does not exist, please change Omgeo path from Global setting")
                End If

                .BIC = t1.Single(Function(r) r.S_Name = "OmgeoBIC").S_Value
                If String.IsNullOrWhiteSpace(oSetting.BIC) Then
                    Throw New Exception("The Company BIC does not exist, please change it from Global setting")
                End If
                .OmgeoUserID = t1.Single(Function(r) r.S_Name = "OmgeoUserId").S_Value
                If String.IsNullOrWhiteSpace(oSetting.OmgeoUserID) Then
                    Throw New Exception("The Omgeo User ID does not exist, please change it from Global setting")
                End If
            End With
            Return oSetting
        End Function
#End Region

    End Class

End Namespace
