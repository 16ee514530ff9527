' Serves the ISDFCPService contract over the dsSDFCP and DsProAgyBo typed datasets, covering
' counterparties, issuers, custodians and custodian fees, issue sizes and agency commission,
' payment and process-sequence data. Each operation builds a new table adapter, sets its
' Connection from GetConnection(), and then runs a named adapter query, fills a table, or pushes a
' caller-supplied DataTable through Update. The class has no fields, so no state is kept between
' calls. Most writes call AuditLog before the adapter touches the database, so the audit sees the
' pending rows or the delete keys. Agency payment and pairing work goes to ClassAgency, and BIC
' lookup goes to ClassIntegration; UpdateProcessSequenceSdf is the one operation here that wraps
' several writes in a TransactionScope.
Imports ValmeLor

Namespace RiskkSvc
Public Class SDFCPService
    Implements ISDFCPService

#Region " CounterParty "
    ''' <summary>
    ''' Returns the counterparty rows selected by the adapter's PRILEDOR query.
    ''' </summary>
    Public Function GetCounterPartyByPRILEDOR() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetCounterPartyByPRILEDOR
        ' This pattern recurs throughout the class: a fresh adapter is created and its Connection
        ' is set from GetConnection() before any query runs, so the adapter never keeps a
        ' connection from an earlier call.
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByPRILEDOR
    End Function

    ''' <summary>
    ''' Passes the cycle number and trade date unchanged to the adapter query; the adapter returns a
    ''' new table, which is empty when nothing matches.
    ''' </summary>
    Public Function GetCounterPartyByPRILEDOR_Cycle_TradeDate(v_iCycle As Integer, v_dtTradeDate As DateTime) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetCounterPartyByPRILEDOR_Cycle_TradeDate
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByPRILEDOR_Cycle_TradeDate(v_iCycle, v_dtTradeDate)
    End Function
    ''' <summary>
    ''' Same as the trade-date variant, but filters on a history date; both take the cycle as an
    ''' Integer and do no range checks here.
    ''' </summary>
    Public Function GetCounterPartyByPRILEDOR_Cycle_HistoryDate(v_iCycle As Integer, v_dtHistoryDate As DateTime) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetCounterPartyByPRILEDOR_Cycle_HistoryDate
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByPRILEDOR_Cycle_HistoryDate(v_iCycle, v_dtHistoryDate)
    End Function
    ''' <summary>
    ''' Runs the adapter's parameterless PHM query and returns its rows as the counterparty table
    ''' type.
    ''' </summary>
    Public Function GetCounterPartyByPHM() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetCounterPartyByPHM
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByPHM
    End Function

    ''' <summary>
    ''' Filters by one counterparty type value; the returned table comes straight from
    ''' GetDataByType, so the local dt never reaches the caller.
    ''' </summary>
    Public Function GetCounterPartyByType(ByVal CPType As Short) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetCounterPartyByType
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        ta.Connection = GetConnection()
        Dim dt As New dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        Return ta.GetDataByType(CPType)
    End Function

    ''' <summary>
    ''' Passes both type values to one adapter query, so a single round trip returns rows for either
    ''' type.
    ''' </summary>
    Public Function GetCounterPartyBy2Type(ByVal CPType1 As Short, ByVal CPType2 As Short) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetCounterPartyBy2Type
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        ta.Connection = GetConnection()
        Dim dt As New dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        Return ta.GetDataBy2CPType(CPType1, CPType2)
    End Function

    ''' <summary>
    ''' Bond custodian and bond trustee lookups reuse the counterparty adapter and table type and
    ''' differ only in the named query they run.
    ''' </summary>
    Public Function GetBndCustodian() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetBndCustodian
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        Dim dt As New dsSDFCP.aaDORDAVIOCounterPartySdfDataTable
        ta.Connection = GetConnection()
        Return ta.GetDataByBondCustodian()

    End Function
    Public Function GetBndTrustee() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetBndTrustee
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        Dim dt As New dsSDFCP.aaDORDAVIOCounterPartySdfDataTable
        ta.Connection = GetConnection()
        Return ta.GetDataByBondTrustee()

    End Function
    ''' <summary>
    ''' Looks up by counterparty code; the code string goes to the adapter as a query parameter and
    ''' is not escaped here.
    ''' </summary>
    Public Function GetCounterPartyByCPCode(ByVal CPCode As String) As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetCounterPartyByCPCode
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        ta.Connection = GetConnection()
        Dim dt As New dsSDFCP.aaDORDAVIOCounterPartySdfDataTable
        Return ta.GetDataByCPCode(CPCode)
    End Function

    ''' <summary>
    ''' Feeds the lookup stored procedure adapter, which takes the search text and a row-limit
    ''' fragment as two strings.
    ''' </summary>
    Public Function GetCounterPartyforLookUp(ByVal v_sCounterParty As String, ByVal v_sTop As String) As dsSDFCP.paaDORDAVIOCounterPartySdfLookUpDataTable Implements ISDFCPService.GetCounterPartyforLookUp
        Dim ta As New dsSDFCPTableAdapters.paaDORDAVIOCounterPartySdfLookUpTableAdapter
        ta.Connection = GetConnection()
        ' A non-empty prefix gets the company's LookUpCount setting appended after a space, so
        ' "TOP" with a setting of 50 becomes "TOP 50". An empty v_sTop is passed on as empty, with
        ' no setting added.
        If v_sTop <> "" Then
            v_sTop = v_sTop & " " & RiskkUtility.GetSetting(g_CompanyID, "LookUpCount")
        End If
        ' For example, the input A'B becomes A''B before it reaches GetCPdataLookUp.
        v_sCounterParty = Replace(v_sCounterParty, "'", "''") ' to search counterparty names containing an apostrophe
        Return ta.GetCPdataLookUp(v_sCounterParty, v_sTop)
    End Function

    ''' <summary>
    ''' Persists every added, modified and deleted row in DT through the adapter's generated
    ''' commands.
    ''' </summary>
    Public Sub UpdateCounterParty(ByVal DT As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable) Implements ISDFCPService.UpdateCounterParty
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter

        ta.Connection = GetConnection()
        ' The audit call runs before Update because a successful Update accepts the changes and
        ' resets row states, which would hide what changed. This is the only update here that uses
        ' Category.Wizard; the others log under Category.Setting.
        AuditLog(Category.Wizard, ta, , DT)
        ta.Update(DT)
    End Sub

    ''' <summary>
    ''' Returns the rows of the adapter's default GetData query, with no filter applied in this
    ''' method.
    ''' </summary>
    Public Function GetCounterParty() As dsSDFCP.aaDORDAVIOCounterPartySdfDataTable Implements ISDFCPService.GetCounterParty
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter

        Ta.Connection = GetConnection()
        Return Ta.GetData

    End Function
    ''' <summary>
    ''' Uses a separate adapter and table type that join counterparty with its type, so its rows
    ''' cannot be passed back to UpdateCounterParty.
    ''' </summary>
    Public Function GetCounterPartyJoinType() As dsSDFCP.aaDORDAVIOCounterPartySdfJoinTypeDataTable Implements ISDFCPService.GetCounterPartyJoinType
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfJoinTypeTableAdapter

        Ta.Connection = GetConnection()
        Return Ta.GetData

    End Function

    ''' <summary>
    ''' Delegates entirely to ClassIntegration; no adapter or connection is created in this method.
    ''' </summary>
    Public Function GetCounterPartyCodeByBICCode(ByVal v_sBICCode As String) As String Implements ISDFCPService.GetCounterPartyCodeByBICCode
        Return ClassIntegration.GetCounterPartyCodeByBICCode(v_sBICCode)
    End Function

    ''' <summary>
    ''' Returns all rows from the issuer adapter's default query; DTIssuer is never filled or
    ''' returned.
    ''' </summary>
    Public Function GetIssuer() As dsSDFCP.aaDORDAVIOIssuerSdfDataTable Implements ISDFCPService.GetIssuer
        Dim TaIssuer As New dsSDFCPTableAdapters.aaDORDAVIOIssuerSdfTableAdapter
        Dim DTIssuer As New dsSDFCP.aaDORDAVIOIssuerSdfDataTable
        TaIssuer.Connection = GetConnection()
        Return TaIssuer.GetData
    End Function

    ''' <summary>
    ''' Filters issuers by code through the adapter query and returns the adapter's own table.
    ''' </summary>
    Public Function GetIssuerByIssuerCode(ByVal IssuerCode As String) As dsSDFCP.aaDORDAVIOIssuerSdfDataTable Implements ISDFCPService.GetIssuerByIssuerCode
        Dim TaIssuer As New dsSDFCPTableAdapters.aaDORDAVIOIssuerSdfTableAdapter
        Dim DTIssuer As New dsSDFCP.aaDORDAVIOIssuerSdfDataTable
        TaIssuer.Connection = GetConnection()
        Return TaIssuer.GetDataByIssuerCode(IssuerCode)
    End Function

    ''' <summary>
    ''' Writes issuer changes, with the audit entry taken first so that row states are still pending
    ''' when it is logged.
    ''' </summary>
    Public Sub UpdateIssuer(ByVal v_DT As dsSDFCP.aaDORDAVIOIssuerSdfDataTable) Implements ISDFCPService.UpdateIssuer
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOIssuerSdfTableAdapter

        Ta.Connection = GetConnection()
        AuditLog(Category.Setting, Ta, , v_DT)
        Ta.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Returns the counterparty type list from the adapter's default query.
    ''' </summary>
    Public Function GetCounterPartyType() As dsSDFCP.aaDORDAVIOCounterPartyTypeSdfDataTable Implements ISDFCPService.GetCounterPartyType
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartyTypeSdfTableAdapter
        Dim DT As New dsSDFCP.aaDORDAVIOCounterPartyTypeSdfDataTable
        Ta.Connection = GetConnection()
        Return Ta.GetData
    End Function

    ''' <summary>
    ''' Fills a table created here instead of calling GetData; the caller still gets a new, fully
    ''' loaded table either way.
    ''' </summary>
    Public Function GetCounterGroup() As dsSDFCP.aaDORDAVIOCounterPartyGroupSdfDataTable Implements ISDFCPService.GetCounterGroup
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCounterPartyGroupSdfTableAdapter
        Ta.Connection = GetConnection()
        Dim DT As New dsSDFCP.aaDORDAVIOCounterPartyGroupSdfDataTable
        Ta.Fill(DT)
        Return DT
    End Function

    ''' <summary>
    ''' Uses the same Fill-into-new-table pattern as GetCounterGroup, for the nominee table.
    ''' </summary>
    Public Function GetNominee() As dsSDFCP.aaDORDAVIONomineeSdfDataTable Implements ISDFCPService.GetNominee
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIONomineeSdfTableAdapter
        Ta.Connection = GetConnection()
        Dim DT As New dsSDFCP.aaDORDAVIONomineeSdfDataTable
        Ta.Fill(DT)
        Return DT
    End Function

    ''' <summary>
    ''' Writes custodian rows under Category.Setting, with the audit logged before Update.
    ''' </summary>
    Public Sub UpdateCustodian(ByVal v_DT As dsSDFCP.aaDORDAVIOCustodianSdfDataTable) Implements ISDFCPService.UpdateCustodian
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCustodianSdfTableAdapter

        Ta.Connection = GetConnection()
        AuditLog(Category.Setting, Ta, , v_DT)
        Ta.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Reads through a country-select procedure adapter whose table type differs from the
    ''' aaDORDAVIOCustodianSdf type that UpdateCustodian accepts.
    ''' </summary>
    Public Function GetCustodian() As dsSDFCP.paaDORDAVIOCustodianSdfCountry_SelectDataTable Implements ISDFCPService.GetCustodian
        Dim Ta As New dsSDFCPTableAdapters.paaDORDAVIOCustodianSdfCountry_SelectTableAdapter

        Ta.Connection = GetConnection()
        Return Ta.GetData
    End Function

    ''' <summary>
    ''' Returns one transaction fee as a Double. If there is no matching custodian row, the result
    ''' is 0.0. When several rows match, only the first is read.
    ''' </summary>
    Public Function GetCustodianFee(v_sFundCode As String, v_qCountryID As String, v_sCustodianCode As String, Optional v_sExchange As String = Nothing, Optional v_sTrnCode As String = "") As Double Implements ISDFCPService.GetCustodianFee
        Dim DT As New dsSDFCP.aaDORDAVIOCustodianSdfDataTable
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCustodianSdfTableAdapter
        ' Starts from the caller's country ID, which is used unless an exchange code overrides it
        ' below.
        Dim v_sqCountryCode As String = v_qCountryID
        Dim v_dCustodianFee = 0.0

        ' A Nothing exchange (the default) keeps v_qCountryID. Any other value, including an empty
        ' string, replaces the country with GetDesc's result for the qCountryID column of
        ' aaDORDAVIOExchangeSdf keyed by qExchgCode.
        If Not IsNothing(v_sExchange) Then
            v_sqCountryCode = GetDesc("qCountryID", "aaDORDAVIOExchangeSdf", "qExchgCode", v_sExchange)
        End If

        Ta.Connection = GetConnection()
        ' The custodian code, fund code and resolved country must all match for a row to come
        ' back; this is the same query that GetCustodianFeeByCP_FC_CID exposes.
        DT = Ta.GetDataByCP_FC_CID(v_sCustodianCode, v_sFundCode, v_sqCountryCode)


        If DT.Rows.Count > 0 Then
            ' Only the codes "SS" and "US" pick SellTranFee. Any other code, including the default
            ' empty string, picks TranFee. For example, with a row holding SellTranFee 0.15 and
            ' TranFee 0.1, "SS" returns 0.15 and "BS" returns 0.1.
            If v_sTrnCode = "SS" Or v_sTrnCode = "US" Then
                v_dCustodianFee = DT(0).SellTranFee
            Else
                v_dCustodianFee = DT(0).TranFee
            End If
        End If
        Return v_dCustodianFee
    End Function

    ''' <summary>
    ''' Returns every matching custodian row unchanged, so a caller can see all the fee columns that
    ''' GetCustodianFee reduces to one value.
    ''' </summary>
    Public Function GetCustodianFeeByCP_FC_CID(v_strCP As String, v_strFundCode As String, v_strCID As String) As dsSDFCP.aaDORDAVIOCustodianSdfDataTable Implements ISDFCPService.GetCustodianFeeByCP_FC_CID
        Dim DT As dsSDFCP.aaDORDAVIOCustodianSdfDataTable
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCustodianSdfTableAdapter

        Ta.Connection = GetConnection()
        DT = Ta.GetDataByCP_FC_CID(v_strCP, v_strFundCode, v_strCID)
        Return DT
    End Function

    ''' <summary>
    ''' Deletes the custodian rows for one counterparty, fund and country triple.
    ''' </summary>
    Public Sub DeleteCustodianFee(v_sCP As String, v_sFundCode As String, v_sCountry As String) Implements ISDFCPService.DeleteCustodianFee
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCustodianSdfTableAdapter

        Ta.Connection = GetConnection()
        ' With no table to audit, the key values are logged as an array under "DELETE" before the
        ' delete runs, so the entry exists even if the delete then fails.
        AuditLog(Category.Setting, Ta, "DELETE", , {v_sCP, v_sFundCode, v_sCountry})
        Ta.DeleteDataByCPFundCountry(v_sCP, v_sFundCode, v_sCountry)
    End Sub

    ''' <summary>
    ''' Takes no fund code, so the adapter query removes entries for the counterparty and country
    ''' whatever the fund. No AuditLog call is made in this method.
    ''' </summary>
    Public Sub DeleteAllByCPCode_CountryID(v_sCP As String, v_sCountry As String) Implements ISDFCPService.DeleteAllByCPCode_CountryID
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOCustodianSdfTableAdapter

        Ta.Connection = GetConnection()
        Ta.DeleteAllByCPCode_CountryID(v_sCP, v_sCountry)
    End Sub
#End Region

#Region " Issue Size "
    ''' <summary>
    ''' Reads issue-size rows for one stock code between the start and end dates; the bounds go
    ''' straight to the adapter query.
    ''' </summary>
    Public Function GetSelectedIssueSize(v_qStockCode As String, v_dtStartDate As Date, v_dtEndDate As Date) As dsSDFCP.aaDORDAVIOIssueSizeSdfDataTable Implements ISDFCPService.GetSelectedIssueSize
        Dim DT As New dsSDFCP.aaDORDAVIOIssueSizeSdfDataTable
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOIssueSizeSdfTableAdapter

        Ta.Connection = GetConnection()
        ' The returned table replaces the empty one created above; only the adapter's result
        ' reaches the caller.
        DT = Ta.GetIssueSizeByStockCodeNHistDate(v_qStockCode, v_dtStartDate, v_dtEndDate)
        Return DT
    End Function

    ''' <summary>
    ''' Persists pending issue-size changes, with the audit logged first.
    ''' </summary>
    Public Sub UpdateaaDORDAVIOIssueSizeSdf(v_DT As dsSDFCP.aaDORDAVIOIssueSizeSdfDataTable) Implements ISDFCPService.UpdateaaDORDAVIOIssueSizeSdf
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOIssueSizeSdfTableAdapter

        Ta.Connection = GetConnection()
        AuditLog(Category.Setting, Ta, , v_DT)
        Ta.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Removes the issue size of one stock code on one date; the stock code and date are audited as
    ''' a two-element key array.
    ''' </summary>
    Public Sub DeleteIssueSize(v_qStockCode As String, v_dtDate As Date) Implements ISDFCPService.DeleteIssueSize
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOIssueSizeSdfTableAdapter

        Ta.Connection = GetConnection()
        AuditLog(Category.Setting, Ta, "DELETE", , {v_qStockCode, v_dtDate})
        Ta.DeleteIssueSizeByStockCodeNHistDate(v_qStockCode, v_dtDate)
    End Sub
    ''' <summary>
    ''' Deletes by history date alone, so every stock's issue size on that date is removed; only the
    ''' date is audited.
    ''' </summary>
    Public Sub DeleteIssueSizeByHistDate(v_dtDate As Date) Implements ISDFCPService.DeleteIssueSizeByHistDate
        Dim Ta As New dsSDFCPTableAdapters.aaDORDAVIOIssueSizeSdfTableAdapter

        Ta.Connection = GetConnection()
        AuditLog(Category.Setting, Ta, "DELETE", , {v_dtDate})
        Ta.DeleteIssueSizeByHistDate(v_dtDate)
    End Sub
#End Region

#Region " Agency "
    ''' <summary>
    ''' Returns the agent row or rows that the adapter's agent-code query gives back.
    ''' </summary>
    Public Function GetAgentData(v_sAgentCode As String) As DsProAgyBo._AgentSdfDataTable Implements ISDFCPService.GetAgentData
        Dim DAgent As New DsProAgyBoTableAdapters._AgentSdfTableAdapter

        DAgent.Connection = GetConnection()
        Return DAgent.GetDataByAgentCode(v_sAgentCode)
    End Function

    ''' <summary>
    ''' Writes agent changes from the caller's table, auditing before Update so pending row states
    ''' are still visible.
    ''' </summary>
    Public Sub UpdateAgent(v_DT As DsProAgyBo._AgentSdfDataTable) Implements ISDFCPService.UpdateAgent
        Dim DAgent As New DsProAgyBoTableAdapters._AgentSdfTableAdapter

        DAgent.Connection = GetConnection()
        AuditLog(Category.Setting, DAgent, , v_DT)
        DAgent.Update(v_DT)

    End Sub

    ''' <summary>
    ''' Looks up trailer commission by effective date, commission category and rank; all three go to
    ''' a single adapter query.
    ''' </summary>
    Public Function GetTrailerCommByDateAgentCommNRank(v_dtEffectiveDate As Date, v_sAgentComm As String, v_iRank As Integer) As DsProAgyBo._AgentTrailerCommSdfDataTable Implements ISDFCPService.GetTrailerCommByDateAgentCommNRank
        Dim DTtrailerComm As New DsProAgyBoTableAdapters._AgentTrailerCommSdfTableAdapter

        DTtrailerComm.Connection = GetConnection()
        Return DTtrailerComm.GetDataByDateAgentCommNRank(v_dtEffectiveDate, v_sAgentComm, v_iRank)

    End Function

    ''' <summary>
    ''' Saves trailer commission edits under the same audit-then-update order used by the other
    ''' Update methods.
    ''' </summary>
    Public Sub UpdateAgentTrailerComm(v_DT As DsProAgyBo._AgentTrailerCommSdfDataTable) Implements ISDFCPService.UpdateAgentTrailerComm
        Dim DTtrailerComm As New DsProAgyBoTableAdapters._AgentTrailerCommSdfTableAdapter

        DTtrailerComm.Connection = GetConnection()
        AuditLog(Category.Setting, DTtrailerComm, , v_DT)
        DTtrailerComm.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Reads campaign rows for one campaign code.
    ''' </summary>
    Public Function GetDataByCampaignCode(v_campaigncode As String) As DsProAgyBo._AgentCampaignSdfDataTable Implements ISDFCPService.GetDataByCampaignCode
        Dim DTCampaign As New DsProAgyBoTableAdapters._AgentCampaignSdfTableAdapter

        DTCampaign.Connection = GetConnection()
        Return DTCampaign.GetDataByCampaignCode(v_campaigncode)

    End Function

    ''' <summary>
    ''' The first parameter is named as a campaign code, but it is passed to a query named for agent
    ''' commission, along with the start and end dates.
    ''' </summary>
    Public Function GetDataByAgentCommNStartEndDate(v_campaigncode As String, v_dtStartDate As Date, v_dtEndDate As Date) As DsProAgyBo._AgentCampaignSdfDataTable Implements ISDFCPService.GetDataByAgentCommNStartEndDate
        Dim DTCampaign As New DsProAgyBoTableAdapters._AgentCampaignSdfTableAdapter

        DTCampaign.Connection = GetConnection()
        Return DTCampaign.GetDataByAgentCommNStartEndDate(v_campaigncode, v_dtStartDate, v_dtEndDate)
    End Function

    ''' <summary>
    ''' Persists campaign changes with an audit entry logged first.
    ''' </summary>
    Public Sub UpdateAgentCampaign(v_DT As DsProAgyBo._AgentCampaignSdfDataTable) Implements ISDFCPService.UpdateAgentCampaign
        Dim DTCampaign As New DsProAgyBoTableAdapters._AgentCampaignSdfTableAdapter

        DTCampaign.Connection = GetConnection()
        AuditLog(Category.Setting, DTCampaign, , v_DT)
        DTCampaign.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Reads master agent history for one history date, agent and sub-agent.
    ''' </summary>
    Public Function GetMasterAgentHst(v_dtHistoryDate As Date, v_sAgentCode As String, v_sSubAgentCode As String) As DsProAgyBo._AgentMasterHstDataTable Implements ISDFCPService.GetMasterAgentHst
        Dim DT As New DsProAgyBoTableAdapters._AgentMasterHstTableAdapter

        DT.Connection = GetConnection()
        Return DT.GetDataByDateAgentNSubAgent(v_dtHistoryDate, v_sAgentCode, v_sSubAgentCode)
    End Function

    ''' <summary>
    ''' Updates master agent history, calling ClassAudit.AuditLog by its qualified name with the
    ''' same argument pattern as the other audit calls.
    ''' </summary>
    Public Sub UpdateMasterAgentHst(v_DT As DsProAgyBo._AgentMasterHstDataTable) Implements ISDFCPService.UpdateMasterAgentHst
        Dim DT As New DsProAgyBoTableAdapters._AgentMasterHstTableAdapter

        DT.Connection = GetConnection()
        ClassAudit.AuditLog(Category.Setting, DT, , v_DT)
        DT.Update(v_DT)
    End Sub


    ''' <summary>
    ''' Hands pair creation for the date and commission category to a new ClassAgency instance; no
    ''' adapter is used in this method.
    ''' </summary>
    Public Sub CreateAgentPair(v_stDate As Date, v_sAgentComCat As String) Implements ISDFCPService.CreateAgentPair
        Dim DT As New ClassAgency
        DT.CreateAgentPair(v_stDate, v_sAgentComCat)
    End Sub
    ''' <summary>
    ''' Sequence rows for a root script come from the adapter's root-script query.
    ''' </summary>
    Public Function GetProcessSequecebyRootScript(v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceSdfDataTable Implements ISDFCPService.GetProcessSequecebyRootScript
        Dim DT As New DsProAgyBoTableAdapters._AgencyProcessSequenceSdfTableAdapter

        DT.Connection = GetConnection()
        Return DT.GetDataByRootScript(v_sRootScript)

    End Function

    ''' <summary>
    ''' GetNonSelectedScript is given the same root script; its result uses the same table type as
    ''' the selected list.
    ''' </summary>
    Public Function GetNonSelectedScriptByRootScript(v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceSdfDataTable Implements ISDFCPService.GetNonSelectedScriptByRootScript
        Dim DT As New DsProAgyBoTableAdapters._AgencyProcessSequenceSdfTableAdapter
        DT.Connection = GetConnection()
        Return DT.GetNonSelectedScript(v_sRootScript)
    End Function


    ''' <summary>
    ''' A third root-script query, GetAllDataByRootScript, filling the same process-sequence table
    ''' type.
    ''' </summary>
    Public Function GetAllProcessSequecebyRootScript(v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceSdfDataTable Implements ISDFCPService.GetAllProcessSequecebyRootScript
        Dim DT As New DsProAgyBoTableAdapters._AgencyProcessSequenceSdfTableAdapter

        DT.Connection = GetConnection()
        Return DT.GetAllDataByRootScript(v_sRootScript)

    End Function

    ''' <summary>
    ''' Rewrites process sequence numbers from v_DT, which must hold qScriptID and Sequence columns.
    ''' The caller gets True on success; on failure the exception propagates.
    ''' </summary>
    Public Function UpdateProcessSequenceSdf(v_DT As DataTable, v_sProcessTypeID As String) As Boolean Implements ISDFCPService.UpdateProcessSequenceSdf
        Dim Result As Boolean

        Try
            Result = False
            ' A newly constructed TransactionScopeOption holds its zero value, Required, so the
            ' scope joins an ambient transaction if one exists and otherwise starts its own.
            Dim t As New Transactions.TransactionScopeOption
            ' The scope times out after five minutes (0 h, 5 min, 0 s). If Complete is not
            ' reached, disposing the scope rolls back the reset and every row update together.
            Using Tscope As New Transactions.TransactionScope(t, New TimeSpan(0, 5, 0))
                Dim DT As New DsProAgyBoTableAdapters._AgencyProcessSequenceSdfTableAdapter
                DT.Connection = GetConnection()
                Dim DTProcesssequence As New DsProAgyBo._AgencyProcessSequenceSdfDataTable
                Dim iCount As Integer
                DT.Connection = GetConnection()
                ' The reset for the process type runs before any row is written, so the new
                ' sequence numbers are applied over the reset state.
                DT.ResetProcessSequence(v_sProcessTypeID)
                ' Rows are processed in v_DT order, one lookup and one Update per row; an empty
                ' v_DT leaves only the reset in effect.
                For iCount = 0 To v_DT.Rows.Count - 1
                    ' Each script ID is looked up individually, and the result replaces
                    ' DTProcesssequence on every pass.
                    DTProcesssequence = DT.GetDataByScriptID(v_DT(iCount).Item("qScriptID"))
                    ' A script ID with no stored row is skipped without error, and the Update that
                    ' follows then has nothing to write.
                    If DTProcesssequence.Rows.Count > 0 Then
                        DTProcesssequence(0).Sequence = v_DT(iCount).Item("Sequence")
                        DTProcesssequence(0).KeyInDate = G_dtSysNow()
                        ' Stamps the caller's WCF identity name, so this must run inside a service
                        ' call that has a security context.
                        DTProcesssequence(0).KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    End If
                    ' Saves the changed row immediately; no audit call is made in this loop.
                    DT.Update(DTProcesssequence)
                Next
                ' Marks the scope complete only after every row has been written, so the reset and
                ' all updates commit together when the scope is disposed.
                Tscope.Complete()
            End Using
            Result = True
        Catch ex As Exception
            Throw
        End Try

        Return Result
    End Function

    ''' <summary>
    ''' The commission summary comes from a procedure-backed adapter filled for one close date and
    ''' agent.
    ''' </summary>
    Public Function GetAgentAccountSummary(v_dtCloseDate As Date, v_sAgentCode As String) As DsProAgyBo.spGetAgentAccountCommSumDataTable Implements ISDFCPService.GetAgentAccountSummary
        Dim TaAgtAccountSummary As New DsProAgyBoTableAdapters.spGetAgentAccountCommSumTableAdapter
        TaAgtAccountSummary.Connection = GetConnection()
        Dim DTAgtAccountSummary As New DsProAgyBo.spGetAgentAccountCommSumDataTable

        TaAgtAccountSummary.Fill(DTAgtAccountSummary, v_dtCloseDate, v_sAgentCode)
        Return DTAgtAccountSummary
    End Function

    ''' <summary>
    ''' The same close date and agent fill the details procedure table, which pairs with the summary
    ''' above.
    ''' </summary>
    Public Function GetAgentAccountDetails(v_dtCloseDate As Date, v_sAgentCode As String) As DsProAgyBo.spGetAgentAccountCommDetailsDataTable Implements ISDFCPService.GetAgentAccountDetails
        Dim TaAgtAccountDetails As New DsProAgyBoTableAdapters.spGetAgentAccountCommDetailsTableAdapter
        TaAgtAccountDetails.Connection = GetConnection()
        Dim DTAgtAccountDetails As New DsProAgyBo.spGetAgentAccountCommDetailsDataTable

        TaAgtAccountDetails.Fill(DTAgtAccountDetails, v_dtCloseDate, v_sAgentCode)

        Return DTAgtAccountDetails
    End Function

    ''' <summary>
    ''' Payment posting is delegated to ClassAgency with the payment and close dates, and no
    ''' connection is set here.
    ''' </summary>
    Public Sub AddAgentPayment(v_DT As DataTable, v_dtPaymentDate As Date, v_dtCloseDate As Date) Implements ISDFCPService.AddAgentPayment
        Dim DT As New ClassAgency
        DT.AddAgentPayment(v_DT, v_dtPaymentDate, v_dtCloseDate)
    End Sub
    ''' <summary>
    ''' Reversal is also delegated to ClassAgency, taking the rows to reverse and a reversal date.
    ''' </summary>
    Public Sub RevAgentPayment(v_DT As DataTable, v_dtRevDate As Date) Implements ISDFCPService.RevAgentPayment
        Dim DT As New ClassAgency
        DT.RevAgentPayment(v_DT, v_dtRevDate)
    End Sub


    ''' <summary>
    ''' Returns payment transactions for one agent and close date from the adapter query.
    ''' </summary>
    Public Function GetAgentPaymentTran(v_sAgentCode As String, v_dtCloseDate As Date) As DsProAgyBo._AgentPaymentTrnDataTable Implements ISDFCPService.GetAgentPaymentTran
        Dim DTAgentPaymentTran As DsProAgyBo._AgentPaymentTrnDataTable
        Dim TaAgentPaymentTran As New DsProAgyBoTableAdapters._AgentPaymentTrnTableAdapter

        TaAgentPaymentTran.Connection = GetConnection()
        TaAgentPaymentTran.Connection = GetConnection()
        DTAgentPaymentTran = TaAgentPaymentTran.GetDataByAgentCodeNCloseDate(v_sAgentCode, v_dtCloseDate)

        Return DTAgentPaymentTran

    End Function

    ''' <summary>
    ''' Payment reference updates are handled entirely by ClassAgency.
    ''' </summary>
    Public Sub UpdateAgentPmtReference(v_DT As DataTable) Implements ISDFCPService.UpdateAgentPmtReference
        Dim DT As New ClassAgency
        DT.UpdateAgentPmtReference(v_DT)
    End Sub

    ''' <summary>
    ''' Returns one agent's payment transactions that the query selects as not yet written to a
    ''' file.
    ''' </summary>
    Public Function GetAgentPaymentTranNotGeneratedFile(v_sAgentCode As String) As DsProAgyBo._AgentPaymentTrnDataTable Implements ISDFCPService.GetAgentPaymentTranNotGeneratedFile
        Dim DTAgentPaymentTran As DsProAgyBo._AgentPaymentTrnDataTable
        Dim TaAgentPaymentTran As New DsProAgyBoTableAdapters._AgentPaymentTrnTableAdapter

        TaAgentPaymentTran.Connection = GetConnection()
        TaAgentPaymentTran.Connection = GetConnection()
        DTAgentPaymentTran = TaAgentPaymentTran.GetPaymentNotGeneratedByqAgentCode(v_sAgentCode)

        Return DTAgentPaymentTran
    End Function

    ''' <summary>
    ''' The agent listing comes from a stored procedure adapter filled into a new table for one
    ''' agent code.
    ''' </summary>
    Public Function GetAgentListing(v_sAgentCode As String) As DsProAgyBo.spGetAgentListingDataTable Implements ISDFCPService.GetAgentListing
        Dim TaListingReportSummary As New DsProAgyBoTableAdapters.spGetAgentListingTableAdapter
        TaListingReportSummary.Connection = GetConnection()
        Dim DTListingReportSummary As New DsProAgyBo.spGetAgentListingDataTable

        TaListingReportSummary.Fill(DTListingReportSummary, v_sAgentCode)
        Return DTListingReportSummary
    End Function

    ''' <summary>
    ''' Agent account history for a date range, where the last close date is the lower bound and the
    ''' close date the upper; the override, trailer and transaction reads below take the same pair.
    ''' </summary>
    Public Function GetAgentAccountHist(v_dtLstCloseDate As DateTime, v_dtCloseDate As DateTime) As DsProAgyBo.v_AgentAccountHstDataTable Implements ISDFCPService.GetAgentAccountHist
        Dim DTAgtAccountHist As New DsProAgyBoTableAdapters.v_AgentAccountHstTableAdapter

        DTAgtAccountHist.Connection = GetConnection()
        Return DTAgtAccountHist.GetAgentAccountHistoryView(v_dtLstCloseDate, v_dtCloseDate)
    End Function
    Public Function GetAgentOverrideHst(v_dtLstCloseDate As DateTime, v_dtCloseDAte As DateTime) As DsProAgyBo.v_AgentOverrideHistoryDataTable Implements ISDFCPService.GetAgentOverrideHst
        Dim DTAgtOverride As New DsProAgyBoTableAdapters.v_AgentOverrideHistoryTableAdapter

        DTAgtOverride.Connection = GetConnection()
        Return DTAgtOverride.GetAgentOverrideHistView(v_dtLstCloseDate, v_dtCloseDAte)

    End Function

    Public Function GetAgentTrailereHst(v_dtLstCloseDate As DateTime, v_dtCloseDAte As DateTime) As DsProAgyBo.v_AgentTrailerHstDataTable Implements ISDFCPService.GetAgentTrailereHst
        Dim DTAgtTrailer As New DsProAgyBoTableAdapters.v_AgentTrailerHstTableAdapter

        DTAgtTrailer.Connection = GetConnection()
        Return DTAgtTrailer.GetAgentTrailerHst(v_dtLstCloseDate, v_dtCloseDAte)

    End Function
    Public Function GetAgentTransaction(v_dtLstCloseDate As DateTime, v_dtCloseDate As DateTime) As DsProAgyBo.AgentTransbyCloseDateDataTable Implements ISDFCPService.GetAgentTransaction
        Dim DTAgtTransaction As New DsProAgyBoTableAdapters.AgentTransbyCloseDateTableAdapter

        DTAgtTransaction.Connection = GetConnection()
        Return DTAgtTransaction.GetAgentTransationbyAccDaterange(v_dtLstCloseDate, v_dtCloseDate)
    End Function

    ''' <summary>
    ''' Returns the commission category row or rows for one category code.
    ''' </summary>
    Public Function GetAgentComCategoryDetails(v_sAgentComm As String) As DsProAgyBo._AgentComCategorySdfDataTable Implements ISDFCPService.GetAgentComCategoryDetails
        Dim DTAgentComCategory As New DsProAgyBoTableAdapters._AgentComCategorySdfTableAdapter

        DTAgentComCategory.Connection = GetConnection()
        Return DTAgentComCategory.GetDataByAgentComCat(v_sAgentComm)
    End Function

    ''' <summary>
    ''' Saves category edits, auditing before Update.
    ''' </summary>
    Public Sub UpdateAgentComCategory(v_DT As DsProAgyBo._AgentComCategorySdfDataTable) Implements ISDFCPService.UpdateAgentComCategory
        Dim DTAgentComCategory As New DsProAgyBoTableAdapters._AgentComCategorySdfTableAdapter

        DTAgentComCategory.Connection = GetConnection()
        AuditLog(Category.Setting, DTAgentComCategory, , v_DT)
        DTAgentComCategory.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Reads charge code details by code.
    ''' </summary>
    Public Function GetChargeCodeDetails(v_sChargeCode As String) As DsProAgyBo._AgentChargeCodeSdfDataTable Implements ISDFCPService.GetChargeCodeDetails
        Dim DTCharge As New DsProAgyBoTableAdapters._AgentChargeCodeSdfTableAdapter

        DTCharge.Connection = GetConnection()
        Return DTCharge.GetDataByChargeCode(v_sChargeCode)
    End Function

    ''' <summary>
    ''' Saves charge code edits, auditing before Update.
    ''' </summary>
    Public Sub UpdateAgentChargeCodeSdf(v_DT As DsProAgyBo._AgentChargeCodeSdfDataTable) Implements ISDFCPService.UpdateAgentChargeCodeSdf
        Dim DTCharge As New DsProAgyBoTableAdapters._AgentChargeCodeSdfTableAdapter

        DTCharge.Connection = GetConnection()
        AuditLog(Category.Setting, DTCharge, , v_DT)
        DTCharge.Update(v_DT)
    End Sub

    ''' <summary>
    ''' The commission chart is read by category and effective date; the rank-specific version of
    ''' this query is below.
    ''' </summary>
    Public Function GetCommChartByAgentComCat(v_sAgentComCat As String, v_dtEffectiveDate As DateTime) As DsProAgyBo._AgentCommChartSdfDataTable Implements ISDFCPService.GetCommChartByAgentComCat
        Dim DTCommisionChart As New DsProAgyBoTableAdapters._AgentCommChartSdfTableAdapter

        DTCommisionChart.Connection = GetConnection()
        Return DTCommisionChart.GetDataByComCatNEffectiveDate(v_sAgentComCat, v_dtEffectiveDate)

    End Function

    ''' <summary>
    ''' Saves commission chart edits, auditing before Update.
    ''' </summary>
    Public Sub UpdateAgentCommChart(v_DT As DsProAgyBo._AgentCommChartSdfDataTable) Implements ISDFCPService.UpdateAgentCommChart
        Dim DTCommisionChart As New DsProAgyBoTableAdapters._AgentCommChartSdfTableAdapter

        DTCommisionChart.Connection = GetConnection()
        AuditLog(Category.Setting, DTCommisionChart, , v_DT)
        DTCommisionChart.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Narrows the chart query with a rank as well as the category and effective date.
    ''' </summary>
    Public Function GetCommChartByAgentComCatRankNEffDate(v_sAgentComCat As String, v_dtEffectiveDate As DateTime, v_iRank As Integer) As DsProAgyBo._AgentCommChartSdfDataTable Implements ISDFCPService.GetCommChartByAgentComCatRankNEffDate
        Dim DTCommChart As New DsProAgyBoTableAdapters._AgentCommChartSdfTableAdapter

        DTCommChart.Connection = GetConnection()
        Return DTCommChart.GetDataByComCatRankNEffectiveDate(v_sAgentComCat, v_dtEffectiveDate, v_iRank)

    End Function

    ''' <summary>
    ''' The sales charge calculation is delegated to ClassAgency, which receives the date, fund,
    ''' gross proceeds and currency and returns a Double.
    ''' </summary>
    Public Function CalcCapitalInjSalesCharge(v_dtDate As Date, v_sFundCode As String, v_dGrossProceed As Double, v_sCurr As String) As Double Implements ISDFCPService.CalcCapitalInjSalesCharge
        Dim DT As New ClassAgency
        Return DT.CalcCapitalInjSalesCharge(v_dtDate, v_sFundCode, v_dGrossProceed, v_sCurr)
    End Function

    ''' <summary>
    ''' Returns the closing-date history from the adapter's default query.
    ''' </summary>
    Public Function GetAgencyClosingDateHstSortDesc() As DsProAgyBo.pvAgencyClosingDateHstSortDescDataTable Implements ISDFCPService.GetAgencyClosingDateHstSortDesc
        Dim TaHst As New DsProAgyBoTableAdapters.pvAgencyClosingDateHstSortDescTableAdapter

        TaHst.Connection = GetConnection()
        Return TaHst.GetData()
    End Function

    ''' <summary>
    ''' Writes payment settlement rows straight through Update, with no AuditLog call made in this
    ''' method.
    ''' </summary>
    Public Sub UpdatePaymentFile(v_DT As DsProAgyBo.BoDORDAVIOPaymentSettlementTrnDataTable) Implements ISDFCPService.UpdatePaymentFile
        Dim TaPayment As New DsProAgyBoTableAdapters.BoDORDAVIOPaymentSettlementTrnTableAdapter

        TaPayment.Connection = GetConnection()
        TaPayment.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Reads settlement rows for one batch ID.
    ''' </summary>
    Public Function GetFPaymentFileByBatchID(v_sqBatchID As String) As DsProAgyBo.BoDORDAVIOPaymentSettlementTrnDataTable Implements ISDFCPService.GetFPaymentFileByBatchID
        Dim TaPayment As New DsProAgyBoTableAdapters.BoDORDAVIOPaymentSettlementTrnTableAdapter

        TaPayment.Connection = GetConnection()
        Return TaPayment.GetFDataByqBatchID(v_sqBatchID)
    End Function

    ''' <summary>
    ''' Reads settlement rows by upload date.
    ''' </summary>
    Public Function GetFPaymentFileByUploadDate(v_sUploadDate As Date) As DsProAgyBo.BoDORDAVIOPaymentSettlementTrnDataTable Implements ISDFCPService.GetFPaymentFileByUploadDate
        Dim TaPayment As New DsProAgyBoTableAdapters.BoDORDAVIOPaymentSettlementTrnTableAdapter

        TaPayment.Connection = GetConnection()
        Return TaPayment.GetFDataByUploadDate(v_sUploadDate)
    End Function

    ''' <summary>
    ''' Returns whatever Boolean ClassAgency reports for the batch upload.
    ''' </summary>
    Public Function UploadAgentPaymentFileBatch(v_sqBatchID As String, v_sDT As DataTable) As Boolean Implements ISDFCPService.UploadAgentPaymentFileBatch
        ' add entry to _AgentPaymentTrn and _UnitHolderTrn and update BoDORDAVIOPaymentSettlementTrn
        Dim DT As New ClassAgency
        Return DT.UploadAgentPaymentFileBatch(v_sqBatchID, v_sDT)
    End Function

#End Region

End Class
End Namespace
