' Serves the SDF compliance operations as thin wrappers around typed dataset table adapters. The
' adapters cover limit tables (fund groups and their assignments, fund and fund-group limit types,
' stock attributes, vetoes, transaction, price, approval and tenor limits, email alert lists,
' threshold tiers) plus delegation history and approval transactions. Each operation builds a new
' adapter, points it at RiskkCommon.GetConnection, and then either returns the filled typed table
' or writes the caller's table back with Update, so no state is kept between calls. Updates act on
' the row states carried by the table the caller sends, and most of them pass that table to
' ClassAudit first. A few operations compute a value instead of returning rows: a dealer-limit
' check, a delegation existence check, counts and sums of absolute net proceeds, and a reversal
' that flags approval rows.
Imports System.Transactions
Imports ValmeLor.RiskkCommon
Imports ValmeLor.RiskkUtility
Imports ValmeLor.RiskkConstants
Imports RiskkSvc.MdlGlobalVariable
Imports System.ServiceModel

Namespace RiskkSvc
    Public Class SDFComplianceService
        Implements ISDFComplianceService

        ''' <summary>
        ''' Runs the adapter's default query and returns the filled table; a new adapter is built on
        ''' every call, so nothing is cached and each call reads the database again.
        ''' </summary>
        Public Function Get_Limit_FundGrpSdf() As dsSDFCompliance._Limit_FundGrpSdfDataTable Implements ISDFComplianceService.Get_Limit_FundGrpSdf
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpSdfTableAdapter
            ' Replacing the adapter's connection before any query makes every operation in this
            ' class use the connection from RiskkCommon.GetConnection instead of the one set in
            ' the dataset designer; the same two-step setup repeats in each method below.
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetData

        End Function

        ''' <summary>
        ''' Filters the fund group limit rows by fund group code; an unknown code gives an empty
        ''' table rather than Nothing.
        ''' </summary>
        Public Function Get_Limit_FundGrpSdfByFundGrpCode(ByVal v_sFundGrpCode As String) As dsSDFCompliance._Limit_FundGrpSdfDataTable Implements ISDFComplianceService.Get_Limit_FundGrpSdfByFundGrpCode
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundGrpCode(v_sFundGrpCode)

        End Function


        ''' <summary>
        ''' The row-count guard skips both audit and write for an empty table, but deleted rows stay
        ''' in Rows until changes are accepted. A table holding only deleted rows therefore passes
        ''' the guard, and its deletes reach the database.
        ''' </summary>
        Public Sub Update_Limit_FundGrpSdf(ByVal DT As dsSDFCompliance._Limit_FundGrpSdfDataTable) Implements ISDFComplianceService.Update_Limit_FundGrpSdf
            If DT.Rows.Count > 0 Then
                Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpSdfTableAdapter
                TableAdapter.Connection = RiskkCommon.GetConnection
                ' The audit call comes first while the rows still carry their Added, Modified and
                ' Deleted states; Update accepts the changes after writing and resets those states
                ' to Unchanged.
                ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", DT, Nothing)
                ' Update sends an insert, update or delete command for each changed row according
                ' to its RowState and skips unchanged rows. A row whose command affects no records
                ' raises a concurrency exception and ends the write there.
                TableAdapter.Update(DT)
            End If
        End Sub

        ''' <summary>
        ''' Returns the fund-to-group assignment rows through the adapter's default query; the
        ''' ByFundGrpCode and ByFundCode variants below read the same table shape from the two
        ''' directions of the assignment.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignSdf() As dsSDFCompliance._Limit_FundGrpAssignSdfDataTable Implements ISDFComplianceService.Get_Limit_FundGrpAssignSdf
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpAssignSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetData
        End Function

        Public Function Get_Limit_FundGrpAssignSdfByFundGrpCode(ByVal v_sFundGrpCode As String) As dsSDFCompliance._Limit_FundGrpAssignSdfDataTable Implements ISDFComplianceService.Get_Limit_FundGrpAssignSdfByFundGrpCode
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpAssignSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundGrpCode(v_sFundGrpCode)
        End Function

        ''' <summary>
        ''' Looks up assignments from the fund side, which lets a caller see which groups one fund
        ''' belongs to; the result can be passed to Update_Limit_FundGrpAssignSdf like the other
        ''' reads of this table.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignSdfByFundCode(ByVal v_sFundCode As String) As dsSDFCompliance._Limit_FundGrpAssignSdfDataTable Implements ISDFComplianceService.Get_Limit_FundGrpAssignSdfByFundCode
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpAssignSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundCode(v_sFundCode)
        End Function

        ''' <summary>
        ''' No row-count guard here, so an empty table is still handed to the audit call and then to
        ''' Update, which finds no changed rows to write.
        ''' </summary>
        Public Sub Update_Limit_FundGrpAssignSdf(ByVal DT As dsSDFCompliance._Limit_FundGrpAssignSdfDataTable) Implements ISDFComplianceService.Update_Limit_FundGrpAssignSdf
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpAssignSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", DT, Nothing)
            TableAdapter.Update(DT)
        End Sub


        ''' <summary>
        ''' Reads fund group limit type rows for one limit type; this method and the two lookups
        ''' below all return _Limit_FundGrpLimitTypeDataTable, so any of them can feed
        ''' Update_Limit_FundGrpLimitType.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByLimitType(ByVal v_strLimitType As String) As dsSDFCompliance._Limit_FundGrpLimitTypeDataTable Implements ISDFComplianceService.GetFundGrpLimitTypeByLimitType
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpLimitTypeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByLimitType(v_strLimitType)
        End Function

        ''' <summary>
        ''' Same guard-audit-update sequence as Update_Limit_FundGrpSdf, including the case where a
        ''' table with only deleted rows passes the count check.
        ''' </summary>
        Public Sub Update_Limit_FundGrpLimitType(ByVal DT As dsSDFCompliance._Limit_FundGrpLimitTypeDataTable) Implements ISDFComplianceService.Update_Limit_FundGrpLimitType
            If DT.Rows.Count > 0 Then
                Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpLimitTypeTableAdapter
                TableAdapter.Connection = RiskkCommon.GetConnection
                ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", DT, Nothing)
                TableAdapter.Update(DT)
            End If
        End Sub
        
        Public Function GetFundGrpLimitTypeByFundGrpCode(ByVal v_strFundGrpCode As String) As dsSDFCompliance._Limit_FundGrpLimitTypeDataTable Implements ISDFComplianceService.GetFundGrpLimitTypeByFundGrpCode
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpLimitTypeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundGrpCode(v_strFundGrpCode)
        End Function

        ''' <summary>
        ''' Narrows by both fund group code and limit type in one query, instead of the caller
        ''' filtering the ByFundGrpCode result locally.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal v_strFundGrpCode As String, ByVal v_strLimitType As String) As dsSDFCompliance._Limit_FundGrpLimitTypeDataTable Implements ISDFComplianceService.GetFundGrpLimitTypeByFundGrpCode_LimitType
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundGrpLimitTypeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundGrpCode_LimitType(v_strFundGrpCode, v_strLimitType)
        End Function

        ''' <summary>
        ''' Fund-level counterpart of the fund group limit type reads; rows come back as
        ''' _Limit_FundLimitTypeDataTable for Update_Limit_FundLimitType.
        ''' </summary>
        Public Function GetFundLimitTypeByLimitType(ByVal v_strLimitType As String) As dsSDFCompliance._Limit_FundLimitTypeDataTable Implements ISDFComplianceService.GetFundLimitTypeByLimitType
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundLimitTypeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByLimitType(v_strLimitType)
        End Function

        ''' <summary>
        ''' Skips the audit and the write when the table has no rows at all; edited and deleted rows
        ''' are both counted by the guard.
        ''' </summary>
        Public Sub Update_Limit_FundLimitType(ByVal DT As dsSDFCompliance._Limit_FundLimitTypeDataTable) Implements ISDFComplianceService.Update_Limit_FundLimitType
            If DT.Rows.Count > 0 Then
                Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundLimitTypeTableAdapter
                TableAdapter.Connection = RiskkCommon.GetConnection
                ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", DT, Nothing)
                TableAdapter.Update(DT)
            End If
        End Sub
        
        Public Function GetFundLimitTypeByFundCode(ByVal v_strFundCode As String) As dsSDFCompliance._Limit_FundLimitTypeDataTable Implements ISDFComplianceService.GetFundLimitTypeByFundCode
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundLimitTypeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundCode(v_strFundCode)

        End Function

        ''' <summary>
        ''' Both the fund code and the limit type are passed to the query, which applies them
        ''' together.
        ''' </summary>
        Public Function GetFundLimitTypeByFundCode_LimitType(ByVal v_strFundCode As String, ByVal v_strLimitType As String) As dsSDFCompliance._Limit_FundLimitTypeDataTable Implements ISDFComplianceService.GetFundLimitTypeByFundCode_LimitType
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_FundLimitTypeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundCode_LimitType(v_strFundCode, v_strLimitType)
        End Function

        ''' <summary>
        ''' Selects stock attribute rows matching a limit type and an attribute; the table type is
        ''' the one Update_Limit_StockAttribute accepts.
        ''' </summary>
        Public Function GetStockAttributeByLTAttribute(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As dsSDFCompliance._Limit_StockAttributeDataTable Implements ISDFComplianceService.GetStockAttributeByLTAttribute
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByLimitTypeAttribute(v_strLimitType, v_strAttribute)
        End Function

        ''' <summary>
        ''' Returns every stock attribute row for one stock code, across all limit types and
        ''' attributes.
        ''' </summary>
        Public Function GetStockAttributeByStockCode(ByVal v_strStockCode As String) As dsSDFCompliance._Limit_StockAttributeDataTable Implements ISDFComplianceService.GetStockAttributeByStockCode
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByStockCode(v_strStockCode)
        End Function

        ''' <summary>
        ''' Uses the same _VetoStock adapter as GetVetoStockbyCriteria and UpdateStockVeto, so a
        ''' table read here can be edited and sent back through UpdateStockVeto.
        ''' </summary>
        Public Function GetVetoStockByStockCode(ByVal v_strStockCode As String) As dsSDFCompliance._VetoStockDataTable Implements ISDFComplianceService.GetVetoStockByStockCode
            Dim TableAdapter As New dsSDFComplianceTableAdapters._VetoStockTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByStockCode(v_strStockCode)
        End Function

        ''' <summary>
        ''' Writes the caller's edited stock attribute rows after auditing them; an empty table is
        ''' left untouched.
        ''' </summary>
        Public Sub Update_Limit_StockAttribute(ByVal DT As dsSDFCompliance._Limit_StockAttributeDataTable) Implements ISDFComplianceService.Update_Limit_StockAttribute
            If DT.Rows.Count > 0 Then
                Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                TableAdapter.Connection = RiskkCommon.GetConnection
                ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", DT, Nothing)
                TableAdapter.Update(DT)
            End If
        End Sub
        ''' <summary>
        ''' Passes all three keys to a single query; whether this yields at most one row depends on
        ''' the keys the query and table enforce.
        ''' </summary>
        Public Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal v_sStockCode As String, ByVal v_sLimitType As String, ByVal v_sAttribute As String) As dsSDFCompliance._Limit_StockAttributeDataTable Implements ISDFComplianceService.GetStockAttributeByStockCode_LimitType_Attribute
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByStockCode_LimitType_Attribute(v_sStockCode, v_sLimitType, v_sAttribute)
        End Function

       
        ''' <summary>
        ''' Returns _Limit_StockAttribute_StockNameDataTable, a different table type that no update
        ''' method in this class accepts, so this read serves display only here.
        ''' </summary>
        Public Function GetStockAttributeByLTAttributeStockName(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As dsSDFCompliance._Limit_StockAttribute_StockNameDataTable Implements ISDFComplianceService.GetStockAttributeByLTAttributeStockName
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_StockAttribute_StockNameTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByLTAttribute(v_strLimitType, v_strAttribute)
        End Function

        ''' <summary>
        ''' The fund and value strings go to GetDataByFundorVeto, and how they combine is defined by
        ''' that query. Its _VetoFundDataTable result is what UpdateFundVeto accepts.
        ''' </summary>
        Public Function GetVetoFundbyCriteria(ByVal v_sFund As String, ByVal v_sValue As String) As dsSDFCompliance._VetoFundDataTable Implements ISDFComplianceService.GetVetoFundbyCriteria
            Dim TableAdapter As New dsSDFComplianceTableAdapters._VetoFundTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundorVeto(v_sFund, v_sValue)
        End Function

        ''' <summary>
        ''' Stock-side twin of GetVetoFundbyCriteria, backed by the same adapter as
        ''' GetVetoStockByStockCode.
        ''' </summary>
        Public Function GetVetoStockbyCriteria(ByVal v_sStock As String, ByVal v_sValue As String) As dsSDFCompliance._VetoStockDataTable Implements ISDFComplianceService.GetVetoStockbyCriteria
            Dim TableAdapter As New dsSDFComplianceTableAdapters._VetoStockTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByStockorVeto(v_sStock, v_sValue)
        End Function
        ''' <summary>
        ''' Key, sign and value are all passed as strings to GetDataByCriteria, which applies the
        ''' comparison. No method here updates _VetoDataTable.
        ''' </summary>
        Public Function GetVetoByCriteria(ByVal v_sKey As String, ByVal v_sSign As String, ByVal v_sValue As String) As dsSDFCompliance._VetoDataTable Implements ISDFComplianceService.GetVetoByCriteria
            Dim TableAdapter As New dsSDFComplianceTableAdapters._VetoTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByCriteria(v_sKey, v_sSign, v_sValue)
        End Function

        ''' <summary>
        ''' The adapter and connection are set up before the row check, but nothing is audited or
        ''' written when the table is empty.
        ''' </summary>
        Public Sub UpdateFundVeto(ByVal v_DTFundVeto As dsSDFCompliance._VetoFundDataTable) Implements ISDFComplianceService.UpdateFundVeto
            Dim TableAdapter As New dsSDFComplianceTableAdapters._VetoFundTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            If v_DTFundVeto.Rows.Count > 0 Then
                ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", v_DTFundVeto, Nothing)
                TableAdapter.Update(v_DTFundVeto)
            End If
        End Sub

        ''' <summary>
        ''' Same flow as UpdateFundVeto for stock vetoes: set up, check for rows, audit, then write
        ''' by row state.
        ''' </summary>
        Public Sub UpdateStockVeto(ByVal v_DTStockVeto As dsSDFCompliance._VetoStockDataTable) Implements ISDFComplianceService.UpdateStockVeto
            Dim TableAdapter As New dsSDFComplianceTableAdapters._VetoStockTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            If v_DTStockVeto.Rows.Count > 0 Then
                ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", v_DTStockVeto, Nothing)
                TableAdapter.Update(v_DTStockVeto)
            End If
        End Sub

        ''' <summary>
        ''' Returns all transaction limit rows; the user-scoped reads below narrow the same
        ''' _Limit_TransactionLimitSdfDataTable shape.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit() As dsSDFCompliance._Limit_TransactionLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_TransactionLimit
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TransactionLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetData
        End Function

        ''' <summary>
        ''' Returns every transaction limit row for one user, whatever their type or active flag;
        ''' CheckDealerLimitByUser runs the same query and reduces it to a Boolean.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_User(ByVal v_sUserID As String) As dsSDFCompliance._Limit_TransactionLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_TransactionLimit_User
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TransactionLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByUser(v_sUserID)
        End Function

        ''' <summary>
        ''' Adds the compliance asset class as a second filter on top of the user.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String) As dsSDFCompliance._Limit_TransactionLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClass
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TransactionLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByUserComplianceAssetClass(v_sUserID, v_sComplianceAssetClass)
        End Function

        ''' <summary>
        ''' Has no row-count guard, so an empty table is still audited before Update finds nothing
        ''' to write.
        ''' </summary>
        Public Sub Update_Limit_TransactionLimit(ByVal v_DT As dsSDFCompliance._Limit_TransactionLimitSdfDataTable) Implements ISDFComplianceService.Update_Limit_TransactionLimit
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TransactionLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", v_DT, Nothing)
            TableAdapter.Update(v_DT)
        End Sub

        ''' <summary>
        ''' Also filters by check level, the only integer filter among these reads; the value goes
        ''' to the query unchanged.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_iCheckLevel As Integer) As dsSDFCompliance._Limit_TransactionLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TransactionLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByUserComplianceAssetClassCheckLevel(v_sUserID, v_sComplianceAssetClass, v_iCheckLevel)
        End Function

        ''' <summary>
        ''' Filters by user, compliance asset class and type.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_sType As String) As dsSDFCompliance._Limit_TransactionLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClassType
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TransactionLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByUserComplianceAssetClassType(v_sUserID, v_sComplianceAssetClass, v_sType)
        End Function

        ''' <summary>
        ''' Reports whether the user has at least one active transaction limit whose Type is not
        ''' NAV. For example, rows (active, NAV), (inactive, EQT), (active, BND) give True on the
        ''' third row, while a user with only active NAV rows gives False.
        ''' </summary>
        Public Function CheckDealerLimitByUser(ByVal v_sUser As String) As Boolean Implements ISDFComplianceService.CheckDealerLimitByUser
            Dim TA As New dsSDFComplianceTableAdapters._Limit_TransactionLimitSdfTableAdapter
            Dim DT As New dsSDFCompliance._Limit_TransactionLimitSdfDataTable
            TA.Connection = RiskkCommon.GetConnection
            ' GetDataByUser returns a new table, so the empty table created above is replaced.
            DT = TA.GetDataByUser(v_sUser)
            For i = 0 To DT.Rows.Count - 1
                ' VB's And evaluates both sides, so Type is read even on inactive rows. The loop
                ' returns on the first qualifying row without looking at the rest.
                If DT(i).ActiveFlag = True And DT(i).Type <> "NAV" Then
                    Return True
                End If
            Next
            ' Reached when the user has no rows or every row is inactive or of type NAV.
            Return False
        End Function

#Region "Get/Update_Limit_PriceLimit_Sdf"

        ''' <summary>
        ''' Returns all price limit rows; together with the stock-code lookup and
        ''' Update_Limit_PriceLimit it forms the read-edit-write cycle for this table.
        ''' </summary>
        Public Function Get_Limit_PriceLimit() As dsSDFCompliance._Limit_PriceLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_PriceLimit
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_PriceLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetData
        End Function

        ''' <summary>
        ''' Filters price limits by stock code; a stock without limits gives an empty table.
        ''' </summary>
        Public Function Get_Limit_PriceLimitByStockCode(ByVal v_sStockCode As String) As dsSDFCompliance._Limit_PriceLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_PriceLimitByStockCode
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_PriceLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByStockCode(v_sStockCode)
        End Function

        ''' <summary>
        ''' Audits and then writes the price limit changes; there is no row-count guard, so empty
        ''' tables still go through both calls.
        ''' </summary>
        Public Sub Update_Limit_PriceLimit(ByVal v_DT As dsSDFCompliance._Limit_PriceLimitSdfDataTable) Implements ISDFComplianceService.Update_Limit_PriceLimit
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_PriceLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", v_DT, Nothing)
            TableAdapter.Update(v_DT)
        End Sub
#End Region

#Region "Get_Update_Limit_ApprovalLimitSdf"

        ''' <summary>
        ''' Approval limits narrowed by user, CA class and company; the two reads below drop company
        ''' and then CA class from the filter.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal v_sUserID As String, ByVal v_sCAClass As String, ByVal v_sCompanyID As String) As dsSDFCompliance._Limit_ApprovalLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_ApprovalLimitByUser_CAClass_Company
            Dim _TableAdapter As New dsSDFComplianceTableAdapters._Limit_ApprovalLimitSdfTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByUser_CAClass_Company(v_sUserID, v_sCAClass, v_sCompanyID)
        End Function

        ''' <summary>
        ''' Same approval limit lookup without the company filter, so rows for all companies with
        ''' this user and CA class come back.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal v_sUserID As String, ByVal v_sCAClass As String) As dsSDFCompliance._Limit_ApprovalLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_ApprovalLimitByUser_CAClass
            Dim _TableAdapter As New dsSDFComplianceTableAdapters._Limit_ApprovalLimitSdfTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByUser_CAClass(v_sUserID, v_sCAClass)
        End Function

        ''' <summary>
        ''' Widest approval limit read: every row for the user.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser(ByVal v_sUserID As String) As dsSDFCompliance._Limit_ApprovalLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_ApprovalLimitByUser
            Dim _TableAdapter As New dsSDFComplianceTableAdapters._Limit_ApprovalLimitSdfTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByUserID(v_sUserID)
        End Function


        ''' <summary>
        ''' Audit-then-update over the approval limit table; the audit runs even when nothing has
        ''' changed.
        ''' </summary>
        Public Sub Update_Limit_ApprovalLimit(ByVal v_DT As dsSDFCompliance._Limit_ApprovalLimitSdfDataTable) Implements ISDFComplianceService.Update_Limit_ApprovalLimit
            Dim _TableAdapter As New dsSDFComplianceTableAdapters._Limit_ApprovalLimitSdfTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, _TableAdapter, "", v_DT, Nothing)
            _TableAdapter.Update(v_DT)
        End Sub
#End Region

#Region "Get_Update_Limit_TenorLimitSdf"

        ''' <summary>
        ''' Returns all tenor limit rows through the adapter's default query.
        ''' </summary>
        Public Function Get_Limit_TenorLimit() As dsSDFCompliance._Limit_TenorLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_TenorLimit
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TenorLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetData
        End Function

        ''' <summary>
        ''' Writes tenor limit changes after auditing them, in the same order as the other limit
        ''' updates so the audit sees the pending row states.
        ''' </summary>
        Public Sub Update_Limit_TenorLimit(ByVal v_DT As dsSDFCompliance._Limit_TenorLimitSdfDataTable) Implements ISDFComplianceService.Update_Limit_TenorLimit
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TenorLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", v_DT, Nothing)
            TableAdapter.Update(v_DT)
        End Sub

        ''' <summary>
        ''' Narrows tenor limits to one fund and product type; Get_Limit_TenorLimitByFund drops the
        ''' product type filter.
        ''' </summary>
        Public Function Get_Limit_TenorLimitByFund_ProductType(ByVal v_sFundCode As String, ByVal v_sProductType As String) As dsSDFCompliance._Limit_TenorLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_TenorLimitByFund_ProductType
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TenorLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFund_ProductType(v_sFundCode, v_sProductType)
        End Function

        Public Function Get_Limit_TenorLimitByFund(ByVal v_sFundCode As String) As dsSDFCompliance._Limit_TenorLimitSdfDataTable Implements ISDFComplianceService.Get_Limit_TenorLimitByFund
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_TenorLimitSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByFundCode(v_sFundCode)
        End Function

#End Region

#Region "Get_Update_Limit_EmailAlertListSdf"

        ''' <summary>
        ''' Returns the full email alert list; the two reads below narrow by alert type and by email
        ''' plus alert type.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListSdf() As dsSDFCompliance._Limit_EmailAlertListSdfDataTable Implements ISDFComplianceService.Get_Limit_EmailAlertListSdf
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_EmailAlertListSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetData
        End Function

        Public Function Get_Limit_EmailAlertListSdfByAlertType(ByVal v_sAlertType As String) As dsSDFCompliance._Limit_EmailAlertListSdfDataTable Implements ISDFComplianceService.Get_Limit_EmailAlertListSdfByAlertType
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_EmailAlertListSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByAlertType(v_sAlertType)
        End Function

        ''' <summary>
        ''' The email is passed first and the alert type second, matching GetDataByEmailAlertType's
        ''' parameter order.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListSdfByEmail(ByVal v_sEmail As String, ByVal v_sAlertType As String) As dsSDFCompliance._Limit_EmailAlertListSdfDataTable Implements ISDFComplianceService.Get_Limit_EmailAlertListSdfByEmail
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_EmailAlertListSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            Return TableAdapter.GetDataByEmailAlertType(v_sEmail, v_sAlertType)
        End Function

        ''' <summary>
        ''' Audit-then-update for the alert list; there is no row-count guard.
        ''' </summary>
        Public Sub Update_Limit_EmailAlertListSdf(ByVal v_DT As dsSDFCompliance._Limit_EmailAlertListSdfDataTable) Implements ISDFComplianceService.Update_Limit_EmailAlertListSdf
            Dim TableAdapter As New dsSDFComplianceTableAdapters._Limit_EmailAlertListSdfTableAdapter
            TableAdapter.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, TableAdapter, "", v_DT, Nothing)
            TableAdapter.Update(v_DT)
        End Sub
#End Region

        ''' <summary>
        ''' Returns every threshold tier row; the ByTierID and ByActiveNoTrigger reads use the same
        ''' adapter and table type.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierSdf() As dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable Implements ISDFComplianceService.GetaaDORDAVIOThresholdTierSdf
            Dim _TableAdapter As New dsSDFComplianceTableAdapters.aaDORDAVIOThresholdTierSdfTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetData
        End Function

        Public Function GetaaDORDAVIOThresholdTierSdfByTierID(ByVal v_sTierID As String) As dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable Implements ISDFComplianceService.GetaaDORDAVIOThresholdTierSdfByTierID
            Dim _TableAdapter As New dsSDFComplianceTableAdapters.aaDORDAVIOThresholdTierSdfTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByTierID(v_sTierID)
        End Function

        ''' <summary>
        ''' Takes no arguments, so which rows count as active without a trigger is decided entirely
        ''' by the GetDataByActive_NoTrigger query.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierSdfByActiveNoTrigger() As dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable Implements ISDFComplianceService.GetaaDORDAVIOThresholdTierSdfByActiveNoTrigger
            Dim _TableAdapter As New dsSDFComplianceTableAdapters.aaDORDAVIOThresholdTierSdfTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByActive_NoTrigger
        End Function

        ''' <summary>
        ''' Audits and writes tier changes with the same ordering reason as the other updates.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOThresholdTierSdf(ByVal v_DT As dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable) Implements ISDFComplianceService.UpdateaaDORDAVIOThresholdTierSdf
            Dim _TableAdapter As New dsSDFComplianceTableAdapters.aaDORDAVIOThresholdTierSdfTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, _TableAdapter, "", v_DT, Nothing)
            _TableAdapter.Update(v_DT)
        End Sub

#Region "DelegatedLimit"

        ''' <summary>
        ''' The delegation and approval-transaction operations from here on use the DsProRskMo
        ''' dataset rather than dsSDFCompliance, with the same adapter-per-call pattern.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByID(ByVal v_sID As String) As DsProRskMo._Limit_DelegationHstDataTable Implements ISDFComplianceService.Get_Limit_DelegationHstByID
            Dim _TableAdapter As New DsProRskMoTableAdapters._Limit_DelegationHstTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByID(v_sID)
        End Function

        ''' <summary>
        ''' The check date is sent as ToShortDateString, which drops the time and formats the day
        ''' with the server's current culture, so the query receives text rather than a Date.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByExistRecordCheck(ByVal v_sFromUser As String, ByVal v_sToUser As String, ByVal v_sType As String, ByVal v_sCAClass As String, ByVal v_dtCheckDate As Date, ByVal v_sCompanyID As String) As DsProRskMo._Limit_DelegationHstDataTable Implements ISDFComplianceService.Get_Limit_DelegationHstByExistRecordCheck
            Dim _TableAdapter As New DsProRskMoTableAdapters._Limit_DelegationHstTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByExistRecordCheck(v_sFromUser, v_sToUser, v_sType, v_sCAClass, v_dtCheckDate.ToShortDateString, v_sCompanyID)
        End Function

        ''' <summary>
        ''' The business date is formatted with ToShortDateString as in the existence check above,
        ''' and the query gets the delegating user, that date text and the type.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByDELUser(ByVal v_sFromUser As String, ByVal v_dtBizDate As Date, ByVal v_sType As String) As DsProRskMo._Limit_DelegationHstDataTable Implements ISDFComplianceService.Get_Limit_DelegationHstByDELUser
            Dim _TableAdapter As New DsProRskMoTableAdapters._Limit_DelegationHstTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByDelUserType(v_sFromUser, v_dtBizDate.ToShortDateString, v_sType)
        End Function

        ''' <summary>
        ''' The adapter call's result is returned as a Double, so this lookup gives a single number
        ''' rather than rows; the start date travels as short-date text.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date) As Double Implements ISDFComplianceService.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate
            Dim _TableAdapter As New DsProRskMoTableAdapters._Limit_DelegationHstTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByRecUserTypeCAClassCompanyStartDate(v_sToUser, v_sCAClass, v_sCompany, v_dtStartDate.ToShortDateString)
        End Function
        '5/8/2018, new function
        Public Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_dtDate As Date) As DsProRskMo._Limit_DelegationHst_UserDataTable Implements ISDFComplianceService.Get_Limit_DelegationHstByRecUserCAClassDate
            ' The type passed to GetDataByUserTypeCAClassDate is fixed to APPROVAL, so callers can
            ' ask only about approval delegations received by the user. Rows come back in the
            ' separate _Limit_DelegationHst_UserDataTable shape.
            Dim _TableAdapter As New DsProRskMoTableAdapters._Limit_DelegationHst_UserTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByUserTypeCAClassDate(v_sToUser, "APPROVAL", v_sCAClass, v_dtDate.ToShortDateString)
        End Function

        ''' <summary>
        ''' Returns True when at least one APPROVAL delegation row matches the delegating user, CA
        ''' class, company and date, and False for none.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal v_sFromUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date) As Boolean Implements ISDFComplianceService.Get_Limit_DelegationHstByFromUserCAClassCompanyDate
            Dim _DT As New DsProRskMo._Limit_DelegationHstDataTable
            Dim _TableAdapter As New DsProRskMoTableAdapters._Limit_DelegationHstTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            ' The adapter's parameter order differs from this method's: user, fixed type, CA
            ' class, date text, then company last.
            _DT = _TableAdapter.GetDataByDelegatedLimitUserTypeCAClassCompanyDate(v_sFromUser, "APPROVAL", v_sCAClass, v_dtStartDate.ToShortDateString, v_sCompany)
            If _DT.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Writes delegation history by row state with no row-count guard and no audit call, unlike
        ''' the limit-table updates above.
        ''' </summary>
        Public Sub Update_Limit_DelegationHst(ByVal v_DT As DsProRskMo._Limit_DelegationHstDataTable) Implements ISDFComplianceService.Update_Limit_DelegationHst
            Dim _TableAdapter As New DsProRskMoTableAdapters._Limit_DelegationHstTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            _TableAdapter.Update(v_DT)
        End Sub
#End Region

#Region "FoDORDAVIOApprovalTrn"
        ''' <summary>
        ''' Returns the count for one event transaction ID as a Double.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnCountByID(ByVal v_sTrxID As String) As Double Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrnCountByID
            Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetCountByEventTrxID(v_sTrxID)
        End Function

        ''' <summary>
        ''' Counts approval transaction rows for a transaction and approver; a count of zero means
        ''' that approver has no row for the transaction.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal v_sTranID As String, ByVal v_sApprovedBy As String) As Double Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy
            Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetCountByEventTrxIDApprovedBy(v_sTranID, v_sApprovedBy)
        End Function

        ''' <summary>
        ''' Sums the absolute NetProceed of the user's EQT approval rows for the date and company.
        ''' For example, rows of -1000 and 250 give 1250, so buys and sells both add to the total,
        ''' and no rows give 0.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String) As Double Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany
            Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
            Dim _DT As New DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim _iRes As Double = 0
            _TableAdapter.Connection = RiskkCommon.GetConnection
            ' The date goes in as ToString, which keeps the time part and follows the current
            ' culture, unlike the short-date text used by the delegation lookups.
            _DT = _TableAdapter.GetDataByUserDateCompany(v_sUser, v_dtDate.ToString, v_sCompanyID, "EQT")
            For i = 0 To _DT.Rows.Count - 1
                _iRes += Math.Abs(_DT(i).NetProceed)
            Next
            Return _iRes
        End Function

        ''' <summary>
        ''' Returns the rows counted by GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy for the
        ''' same transaction and approver.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal v_sID As String, ByVal v_sApprovedBy As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy
            Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByEventTrxIDApprovedBy(v_sID, v_sApprovedBy)
        End Function

        Public Function GetFoDORDAVIOApproalTrnByApprovalID(ByVal v_sApprovalID As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable Implements ISDFComplianceService.GetFoDORDAVIOApproalTrnByApprovalID
            Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByApprovalID(v_sApprovalID)
        End Function

        ''' <summary>
        ''' The trade date is also sent as full ToString text, so the query must accept the time
        ''' part that comes with it.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal v_dtTradeDate As Date, ByVal v_sApprovedBy As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy
            Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            Return _TableAdapter.GetDataByTradeDateApprovedBy(v_dtTradeDate.ToString, v_sApprovedBy)
        End Function

        ''' <summary>
        ''' Same absolute-sum loop as the EQT total, but the class comes from the caller; passing
        ''' EQT here gives the same result as GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String, ByVal v_sCAClass As String) As Double Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany
            Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
            Dim _DT As New DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim _iRes As Double = 0
            _TableAdapter.Connection = RiskkCommon.GetConnection
            _DT = _TableAdapter.GetDataByUserDateCompany(v_sUser, v_dtDate.ToString, v_sCompanyID, v_sCAClass)
            For i = 0 To _DT.Rows.Count - 1
                _iRes += Math.Abs(_DT(i).NetProceed)
            Next
            Return _iRes
        End Function

        ''' <summary>
        ''' Writes approval transaction rows by row state with no audit and no row-count guard.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOApprovalTrn(ByVal v_DT As DsProRskMo.FoDORDAVIOApprovalTrnDataTable) Implements ISDFComplianceService.UpdateFoDORDAVIOApprovalTrn
            Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
            _TableAdapter.Connection = RiskkCommon.GetConnection
            _TableAdapter.Update(v_DT)
        End Sub
        '2/23/2021, added
        Public Sub FoAAAAApprovalTrnReverseByEventTrxID(ByVal v_sTranID As String) Implements ISDFComplianceService.FoAAAAApprovalTrnReverseByEventTrxID
            ' The approval type setting is read on every call for the company in g_CompanyID, so a
            ' setting change takes effect on the next reversal.
            Dim _sApprovalType As String = RiskkUtility.GetSetting(Global.RiskkSvc.MdlGlobalVariable.g_CompanyID, "TranApprovalType")

            If _sApprovalType <> "ORDER" Then   '2/11/2021, added this condition, as in case of order level, we will not be archiving approval trn'.
                Dim _DT As New DsProRskMo.FoDORDAVIOApprovalTrnDataTable
                Dim _TableAdapter As New DsProRskMoTableAdapters.FoDORDAVIOApprovalTrnTableAdapter
                _TableAdapter.Connection = RiskkCommon.GetConnection
                _DT = _TableAdapter.GetDataByEventTrxIDForReversal(v_sTranID)  '3/17/2022, added code to avoid restoring status to AMENDED post trade cancellation if previously fully approved. Changed "GetDataByEventTrxID" to "GetDataByEventTrxIDForReversal".
                If _DT.Rows.Count > 0 Then
                    ' Each returned row is marked reversed and stamped with the current system
                    ' time and the caller's identity, so one reversal touches every row the query
                    ' returned for the transaction.
                    For i = 0 To _DT.Rows.Count - 1
                        _DT(i).ReversalFlag = True
                        _DT(i).KeyInDate = RiskkUtility.G_dtSysNow()
                        ' Takes the caller's name from the WCF security context of the current
                        ' call, so this runs only where that context is set.
                        _DT(i).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    Next
                    ' One Update call sends all stamped rows; when the query returns none, the If
                    ' above skips the write entirely.
                    _TableAdapter.Update(_DT)
                End If
            End If
        End Sub
#End Region

    End Class
End Namespace
