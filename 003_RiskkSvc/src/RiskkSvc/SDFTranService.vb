' Serves strategy, fund, fund-group, security, impure-ratio, AML and address records to remote
' callers as typed DataTables. Reads run an adapter query and return its table. Most save methods
' pass the caller's table to AuditLog and then to the adapter's Update, which writes each row
' according to its row state. Outside the wizards, any exception from these saves reaches the
' caller. The security wizard methods run several saves for one stock inside a TransactionScope,
' send any exception to WriteExceptionLogToLocalDB and report the outcome as a Boolean. The class
' declares no fields; the only shared values it reads are g_CompanyID and
' FendarenUtility.G_dtSysNow.
Imports DevExpress.Docs
Imports DevExpress.Office.Utils
Imports RiskkSvc.DsProGenBoTableAdapters
Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc
''' <summary>
''' WCF implementation of ISDFTranService. Each method builds a new table adapter and gives it a
''' connection from GetConnection on every call, so no adapter outlives a single request.
''' </summary>
Public Class SDFTranService
    Implements ISDFTranService
    ''' <summary>
    ''' Update decides the SQL from each row's state: Added rows become inserts, Modified rows
    ''' updates and Deleted rows deletes, while Unchanged rows send nothing. There is no guard for
    ''' an empty table, so AuditLog and Update both run even when the caller sends no rows.
    ''' </summary>
    Public Sub UpdateStrategy(v_DT As dsSDFTran.aaDORDAVIOStrategySdfDataTable) Implements ISDFTranService.UpdateStrategy
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategySdfTableAdapter
        ' Setting Connection points the adapter's commands at the connection GetConnection
        ' returns, so this assignment must come before any query or Update on the adapter.
        ta.Connection = GetConnection()
        ' AuditLog is called before Update because Update accepts the changes. Afterwards, added
        ' and modified rows read as unchanged and deleted rows are removed, so the table no longer
        ' shows what was saved. If Update then throws, AuditLog has already been called.
        AuditLog(Category.Enquiry, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Takes no filter argument and returns the table produced by the adapter's GetData query.
    ''' </summary>
    Public Function GetStrategySdf() As dsSDFTran.aaDORDAVIOStrategySdfDataTable Implements ISDFTranService.GetStrategySdf
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategySdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetData
    End Function
    ''' <summary>
    ''' The code is passed to the query as given, with no quote doubling. An unknown code gives an
    ''' empty table rather than Nothing.
    ''' </summary>
    Public Function GetStrategyByCode(v_sStrategyCode As String) As dsSDFTran.aaDORDAVIOStrategySdfDataTable Implements ISDFTranService.GetStrategyByCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategySdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByStrategyCode(v_sStrategyCode)
    End Function

    ''' <summary>
    ''' Works the same way as UpdateStrategy, and is also logged under Category.Enquiry, but for the
    ''' strategy-stock table. Row states decide what is written, and an empty table is not guarded
    ''' against.
    ''' </summary>
    Public Sub UpdateStrategyStockSdf(DT As dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable) Implements ISDFTranService.UpdateStrategyStockSdf
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategyStockSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Enquiry, ta, , DT)
        ta.Update(DT)
    End Sub

    ''' <summary>
    ''' Returns the strategy-stock rows from the adapter's GetData query with no filter argument.
    ''' </summary>
    Public Function GetStrategyStockSdf() As dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable Implements ISDFTranService.GetStrategyStockSdf
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategyStockSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetData
    End Function
    ''' <summary>
    ''' Returns the SelectByStrategyExchange table type rather than the strategy-stock table type,
    ''' so its result cannot be handed to UpdateStrategyStockSdf, which takes the other type.
    ''' </summary>
    Public Function GetStrategyStockByStrategyCodeExchange(v_sStrategyCode As String, v_sExchange As String) As dsSDFTran.aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable Implements ISDFTranService.GetStrategyStockByStrategyCodeExchange
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeTableAdapter
        ta.Connection = GetConnection()
        ' The adapter takes the exchange first and the strategy code second, the reverse of this
        ' method's parameter order.
        Return ta.GetDataByStrategyExchange(v_sExchange, v_sStrategyCode)
    End Function
    ''' <summary>
    ''' Runs the same query as GetStrategyStockByStrategyCodeStockCode but reduces the result to a
    ''' single Double.
    ''' </summary>
    Public Function GetStrategyPercentage(v_sStrategyCode As String, v_sStockCode As String) As Double Implements ISDFTranService.GetStrategyPercentage
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategyStockSdfTableAdapter
        Dim DT As New dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable
        ta.Connection = GetConnection()
        ' The table created on the line above is replaced here by the table the query returns.
        DT = ta.GetDataByStrategyCodeStockCode(v_sStrategyCode, v_sStockCode)

        ' Only the first matching row is read. With no match, 0 is returned, which cannot be told
        ' apart from a stored percentage of 0.
        If DT.Rows.Count > 0 Then
            ' Example: if the query returns two rows, with percentages 40 and 60 in that order,
            ' the result is 40. Which row comes first depends on the order in which the query
            ' returns them.
            GetStrategyPercentage = DT.Item(0).StrategyPercentage
        Else
            GetStrategyPercentage = 0
        End If
    End Function
    ''' <summary>
    ''' Returns every strategy-stock row the adapter's GetDataByStrategyCode query matches for the
    ''' code, with the code passed unchanged.
    ''' </summary>
    Public Function GetStrategyStockByStrategyCode(v_sStrategyCode As String) As dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable Implements ISDFTranService.GetStrategyStockByStrategyCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategyStockSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByStrategyCode(v_sStrategyCode)
    End Function

    ''' <summary>
    ''' Returns the full rows for the pair. GetStrategyPercentage runs the same query but keeps only
    ''' one value.
    ''' </summary>
    Public Function GetStrategyStockByStrategyCodeStockCode(v_sStrategyCode As String, v_sStockCode As String) As dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable Implements ISDFTranService.GetStrategyStockByStrategyCodeStockCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOStrategyStockSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByStrategyCodeStockCode(v_sStrategyCode, v_sStockCode)
    End Function


    ''' <summary>
    ''' Saves fund rows by row state under Category.Wizard. Unlike UpdateStrategy, it skips empty
    ''' input and stamps the first row before saving.
    ''' </summary>
    Public Sub UpdateFund(DT As dsSDFTran.aaDORDAVIOFundSdfDataTable) Implements ISDFTranService.UpdateFund
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta.Connection = GetConnection()
        ' An empty table writes nothing and calls no audit. Only the first row is stamped with the
        ' caller and the current time; any further rows keep the KeyInBy and KeyInDate they
        ' arrived with.
        If DT.Count > 0 Then
            If GetDesc("BizType", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID) = "L" Then
            End If
            ' ServiceSecurityContext.Current is Nothing when the binding carries no caller
            ' identity, so every method that stamps KeyInBy from it needs a binding that
            ' authenticates the caller.
            DT(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            ' Date.Now is the server's local clock, whereas UpdImpRatio and the bond wizard stamp
            ' with FendarenUtility.G_dtSysNow.
            DT(0).KeyInDate = Date.Now
            AuditLog(Category.Wizard, ta, , DT)
            ' Update runs after the audit call, so the audit sees the stamped first row with its
            ' Modified or Added state still in place.
            ta.Update(DT)
        End If

    End Sub
    ''' <summary>
    ''' The integer flag is passed straight to the adapter's GetDataByShadowFlag query.
    ''' </summary>
    Public Function GetFundByShadowFlag(iShadowFlag As Integer) As dsSDFTran.aaDORDAVIOFundSdfDataTable Implements ISDFTranService.GetFundByShadowFlag
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim DT As New dsSDFTran.aaDORDAVIOFundSdfDataTable
        ' The new table built above is discarded once the query result is assigned on the next
        ' line.
        ta.Connection = GetConnection()
        DT = ta.GetDataByShadowFlag(iShadowFlag)
        Return DT
    End Function
    ''' <summary>
    ''' v_bAllActive True ignores v_iUTFlag, and v_bFundCycle False ignores v_iFundCycle. Each of
    ''' the four flag combinations maps to its own query.
    ''' </summary>
    Public Function GetFundListLookUp(v_bAllActive As Boolean, v_bFundCycle As Boolean, v_iUTFlag As Integer, v_iFundCycle As Integer) As dsSDFTran.aaDORDAVIOFundSdfLookUpDataTable Implements ISDFTranService.GetFundListLookUp
        Dim taFund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfLookUpTableAdapter
        Dim DTFund As New dsSDFTran.aaDORDAVIOFundSdfLookUpDataTable
        taFund.Connection = GetConnection()
        ' Example: v_bAllActive False, v_bFundCycle True, v_iUTFlag 1 and v_iFundCycle 3 take the
        ' inner Then branch below and call GetDataByUTFlagFundCycle(1, 3). With v_bAllActive True
        ' and v_bFundCycle False, both numbers are ignored.
        If v_bAllActive = True Then
            If v_bFundCycle = True Then
                DTFund = taFund.GetDataByFundCycle(v_iFundCycle)
            Else
                ' Neither flag selects a filter, so the adapter's GetData query runs with no
                ' argument.
                DTFund = taFund.GetData
            End If
        Else
            If v_bFundCycle = True Then
                DTFund = taFund.GetDataByUTFlagFundCycle(v_iUTFlag, v_iFundCycle)
            Else
                ' Only the UT flag is applied; v_iFundCycle is ignored on this path.
                DTFund = taFund.GetDataByUTFlag(v_iUTFlag)
            End If
        End If
        Return DTFund
    End Function

    ''' <summary>
    ''' The code is passed to GetDataByCode without quote doubling.
    ''' </summary>
    Public Function GetFundByCode(Code As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable Implements ISDFTranService.GetFundByCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim DT As New dsSDFTran.aaDORDAVIOFundSdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByCode(Code)
        Return DT
    End Function

    ''' <summary>
    ''' The prefix is passed to GetDataByFundPrefix unchanged.
    ''' </summary>
    Public Function GetFundByFundPrefix(FundPrefix As String) As dsSDFTran.aaDORDAVIOFundSdfDataTable Implements ISDFTranService.GetFundByFundPrefix
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim DT As New dsSDFTran.aaDORDAVIOFundSdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByFundPrefix(FundPrefix)
        Return DT
    End Function

    ''' <summary>
    ''' Builds the TOP text and passes it, together with the fund code, to the adapter's
    ''' GetDataByLookUp.
    ''' </summary>
    Public Function GetFundLookUp(v_sFundCode As String, v_sSelectTop As String) As dsSDFTran.paaDORDAVIOFundSdfLookUpDataTable Implements ISDFTranService.GetFundLookUp
        Dim ta As New dsSDFTranTableAdapters.paaDORDAVIOFundSdfLookUpTableAdapter

        ' GetSetting runs on every call, even when v_sSelectTop is empty and RecordCount is not
        ' used. Val reads the leading number of the text, and assigning its Double result to an
        ' Integer rounds to even, so "50abc" gives 50 and "12.5" gives 12.
        Dim RecordCount As Integer = Val(GetSetting(g_CompanyID, "LookUpCount"))
        ta.Connection = GetConnection()
        ' Any non-empty v_sSelectTop is replaced by "TOP n", where n comes from the company's
        ' LookUpCount setting. The caller's text only acts as a flag. Example: LookUpCount "50"
        ' gives "TOP 50". Val returns 0 for a missing or non-numeric setting, which gives "TOP 0".
        ' An empty string is passed on unchanged.
        If v_sSelectTop <> "" Then v_sSelectTop = "TOP " & RecordCount
        ' The fund code is passed on without quote doubling, unlike the security and fund-group
        ' lookups that call Replace.
        Return ta.GetDataByLookUp(v_sFundCode, v_sSelectTop)
    End Function
    ''' <summary>
    ''' Returns the list table from the adapter's GetData query with no filter argument.
    ''' </summary>
    Public Function GetAllFundList() As dsSDFTran.paaDORDAVIOFundSdfListDataTable Implements ISDFTranService.GetAllFundList
        Dim ta As New dsSDFTranTableAdapters.paaDORDAVIOFundSdfListTableAdapter

        ta.Connection = GetConnection()
        Return ta.GetData
    End Function
    ''' <summary>
    ''' Delegates to FendarenUtility.DupFund with all five arguments in the same order. No adapter,
    ''' connection or AuditLog call is made in this method, and the Boolean result is returned
    ''' unchanged.
    ''' </summary>
    Public Function DupFund(v_sSourceFundCode As String, v_sTargetFundCode As String, v_sTargetFundPrefix As String, v_sTargetFundName As String, v_sTargetFundDesc As String) As Boolean Implements ISDFTranService.DupFund
        Return FendarenUtility.DupFund(v_sSourceFundCode, v_sTargetFundCode, v_sTargetFundPrefix, v_sTargetFundName, v_sTargetFundDesc)
    End Function
    ''' <summary>
    ''' Returns every group assignment the GetDataByFundCode query matches for one fund.
    ''' </summary>
    Public Function GetFundRptGrpByFundCode(FundCode As String) As dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable Implements ISDFTranService.GetFundRptGrpByFundCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter
        ta.Connection = GetConnection()
        Dim DT As New dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable
        DT = ta.GetDataByFundCode(FundCode)
        Return DT
    End Function

    ''' <summary>
    ''' Besides serving callers, this method is the existence check that AddFundRptGrp runs before
    ''' inserting.
    ''' </summary>
    Public Function GetFundRptGrp(FundCode As String, GrpCode As String) As dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable Implements ISDFTranService.GetFundRptGrp
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter
        Dim DT As New dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByFundGrpCode(FundCode, GrpCode)
        Return DT
    End Function

    ''' <summary>
    ''' Adds a fund-to-group assignment only when that pair is not already stored, so a repeated
    ''' request does nothing.
    ''' </summary>
    Public Sub AddFundRptGrp(FundCode As String, GrpCode As String) Implements ISDFTranService.AddFundRptGrp
        Dim DT As New dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable
        ' The check opens its own adapter and connection inside GetFundRptGrp, separate from the
        ' adapter used for the insert below.
        DT = GetFundRptGrp(FundCode, GrpCode)
        ' Any returned row means the pair is present, and the method ends without auditing or
        ' writing.
        If DT.Count = 0 Then
            Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter
            ta.Connection = GetConnection()
            ' The row built here only feeds the audit log. The stored record comes from ta.Insert,
            ' which takes the group code before the fund code. Date.Now is read separately for the
            ' row and for Insert, so the two timestamps can differ slightly.
            Dim newrow As dsSDFTran.aaDORDAVIOFundGrpAssignSdfRow
            ' DT is the empty table GetFundRptGrp returned, so after Rows.Add it holds exactly
            ' this one row, in the Added state.
            newrow = DT.NewaaDORDAVIOFundGrpAssignSdfRow
            newrow("qFundGrpCode") = GrpCode
            newrow("qFundCode") = FundCode
            newrow("KeyInDate") = Date.Now
            newrow("KeyInBy") = ServiceSecurityContext.Current.PrimaryIdentity.Name
            DT.Rows.Add(newrow)
            AuditLog(Category.Wizard, ta, , DT)
            ' Insert sends the values directly; DT is never passed to Update, so its row stays
            ' Added and is not written twice.
            ta.Insert(GrpCode, FundCode, Date.Now, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        End If

    End Sub

    ''' <summary>
    ''' Unlike AddFundRptGrp, this method makes no AuditLog call and no existence check before
    ''' deleting.
    ''' </summary>
    Public Sub DelFundRptGrp(FundCode As String, GrpCode As String) Implements ISDFTranService.DelFundRptGrp
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter
        ta.Connection = GetConnection()
        ' Delete takes the group code first, the reverse of this method's parameter order.
        ta.Delete(GrpCode, FundCode)
    End Sub

    ''' <summary>
    ''' Returns the same table type as GetFundRptGrpByFundCode, so its rows can be edited and sent
    ''' back through UpdateFundGroup.
    ''' </summary>
    Public Function GetFundByFundGroup(v_strFundGrpCode As String) As dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable Implements ISDFTranService.GetFundByFundGroup
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundGrp(v_strFundGrpCode)
    End Function

    ''' <summary>
    ''' A bulk save by row state under Category.Wizard. Unlike AddFundRptGrp, it checks for no
    ''' duplicates and stamps neither KeyInBy nor KeyInDate, so the caller must fill those fields.
    ''' </summary>
    Public Sub UpdateFundGroup(v_DT As dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable) Implements ISDFTranService.UpdateFundGroup
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Wizard, ta, , v_DT)
        ta.Update(v_DT)
    End Sub

    ''' <summary>
    ''' An empty table is skipped before any adapter is created or audit call made. Update saves
    ''' whatever row states the table carries, so changed and deleted rows are written as well as
    ''' added ones.
    ''' </summary>
    Public Sub AddGeneralSecurity(DT As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) Implements ISDFTranService.AddGeneralSecurity
        If DT.Count > 0 Then
            Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
            ta.Connection = GetConnection()
            ' The whole table is audited under Category.Wizard, and then Update writes each row by
            ' its state.
            AuditLog(Category.Wizard, ta, , DT)
            ta.Update(DT)
        End If
    End Sub

    ''' <summary>
    ''' The product type is passed to GetDataByProductType unchanged.
    ''' </summary>
    Public Function GetSecuritysByProductType(ProductType As String) As dsSDFTran.aaDORDAVIOSecuritySdfDataTable Implements ISDFTranService.GetSecuritysByProductType
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim DT As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByProductType(ProductType)
        Return DT
    End Function

    ''' <summary>
    ''' Builds a TOP clause, doubles single quotes in both text filters and passes all three to the
    ''' adapter.
    ''' </summary>
    Public Function GetSecurityLookUpByProductType(v_sStockCode As String, v_sProductType As String, v_sSelectTop As String) As dsSDFTran.paaDORDAVIOSecuritySdfLookUpDataTable Implements ISDFTranService.GetSecurityLookUpByProductType
        Dim ta As New dsSDFTranTableAdapters.paaDORDAVIOSecuritySdfLookUpTableAdapter
        Dim RecordCount As Integer = Val(GetSetting(g_CompanyID, "LookUpCount"))
        ta.Connection = GetConnection()
        ' Same TOP rule as GetFundLookUp.
        If v_sSelectTop <> "" Then v_sSelectTop = "TOP " & RecordCount

        ' Single quotes are doubled before the adapter call, so "A'B" reaches it as "A''B".
        ' Callers must pass raw text, because a value they already escaped would be doubled again.
        v_sStockCode = Replace(v_sStockCode, "'", "''")
        v_sProductType = Replace(v_sProductType, "'", "''")

        ' The three arguments reach the adapter in the same order as this method's parameters:
        ' stock code, product type, then the TOP text.
        Return ta.GetDataByLookUpByProductType(v_sStockCode, v_sProductType, v_sSelectTop)
    End Function

    ''' <summary>
    ''' Returns the general security rows matched by GetDataByStockCode, which
    ''' GetProductTypeByStockCode also uses.
    ''' </summary>
    Public Function GetSecurityByStockCode(StockCode As String) As dsSDFTran.aaDORDAVIOSecuritySdfDataTable Implements ISDFTranService.GetSecurityByStockCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim DT As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByStockCode(StockCode)
        Return DT
    End Function

    ''' <summary>
    ''' Runs the same query as GetSecurityByStockCode and keeps only one column of one row.
    ''' </summary>
    Public Function GetProductTypeByStockCode(StockCode As String) As String Implements ISDFTranService.GetProductTypeByStockCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim DT As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByStockCode(StockCode)
        ' An unknown stock code yields "N/A" rather than Nothing or an error, so callers test for
        ' that text.
        If DT.Rows.Count > 0 Then
            ' Only row 0 is read, so if the query returns more than one row, the product type of
            ' the first is returned.
            GetProductTypeByStockCode = DT(0).qProductType
        Else
            GetProductTypeByStockCode = "N/A"
        End If
    End Function

    ''' <summary>
    ''' The lookup count is read before the adapter is built; the order makes no difference to the
    ''' result.
    ''' </summary>
    Public Function GetSecurityLookUp(v_strStockCode As String, v_strTop As String) As dsSDFTran.paaDORDAVIOSecuritySdfLookUpDataTable Implements ISDFTranService.GetSecurityLookUp
        Dim RecordCount As Integer = Val(GetSetting(g_CompanyID, "LookUpCount"))
        Dim ta As New dsSDFTranTableAdapters.paaDORDAVIOSecuritySdfLookUpTableAdapter
        ta.Connection = GetConnection()
        ' Same TOP rule as GetFundLookUp. The stock code is passed on without doubling quotes.
        If v_strTop <> "" Then v_strTop = "TOP " & RecordCount
        Return ta.GetDataByLookUp(v_strStockCode, v_strTop)
    End Function

    ''' <summary>
    ''' Takes no argument and returns the rows of the adapter's GetDataByInactive_99 query.
    ''' </summary>
    Public Function GetSecurityByInactive99() As dsSDFTran.aaDORDAVIOSecuritySdfDataTable Implements ISDFTranService.GetSecurityByInactive99
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim DT As dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByInactive_99()
        Return DT
    End Function
    ''' <summary>
    ''' The value from ta.GetValMethod is returned directly as the String result. No row check or
    ''' default value is applied here, unlike the "N/A" that GetProductTypeByStockCode returns.
    ''' </summary>
    Public Function GetValuationMethod(v_sProductType As String, v_sSecurityType As String) As String Implements ISDFTranService.GetValuationMethod
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetValMethod(v_sProductType, v_sSecurityType)
    End Function
    ''' <summary>
    ''' Reads from the dsClSetting dataset rather than dsSDFTran, and returns the rows of that
    ''' adapter's GetData query.
    ''' </summary>
    Public Function GetBoAAAUPricingField() As dsClSetting.BoAAAUPricingFieldDataTable Implements ISDFTranService.GetBoAAAUPricingField
        Dim ta As New dsClSettingTableAdapters.BoAAAUPricingFieldTableAdapter
        Dim DT As New dsClSetting.BoAAAUPricingFieldDataTable
        ta.Connection = GetConnection()
        DT = ta.GetData
        Return DT
    End Function

    ''' <summary>
    ''' The group ID is passed to GetDataByGroupID unchanged.
    ''' </summary>
    Public Function GetBoAAAUPricingFieldByGroupID(v_sGroupID As String) As dsClSetting.BoAAAUPricingFieldDataTable Implements ISDFTranService.GetBoAAAUPricingFieldByGroupID
        Dim ta As New dsClSettingTableAdapters.BoAAAUPricingFieldTableAdapter
        Dim DT As New dsClSetting.BoAAAUPricingFieldDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByGroupID(v_sGroupID)
        Return DT
    End Function

    ''' <summary>
    ''' Uses Fill on a new table instead of GetData. The row count that Fill returns is not kept,
    ''' and the filled table is returned.
    ''' </summary>
    Public Function GetFundType() As dsSDFTran.aaDORDAVIOFundTypeSdfDataTable Implements ISDFTranService.GetFundType
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundTypeSdfTableAdapter
        ta.Connection = GetConnection()
        Dim DT As New dsSDFTran.aaDORDAVIOFundTypeSdfDataTable
        ta.Fill(DT)
        Return DT
    End Function
    ''' <summary>
    ''' Returns the fund group rows from the adapter's GetData query, with no filter argument.
    ''' </summary>
    Public Function GetFundGroup() As dsSDFTran.aaDORDAVIOFundGrpSdfDataTable Implements ISDFTranService.GetFundGroup
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetData
    End Function

    ''' <summary>
    ''' Builds the TOP clause, doubles single quotes in the group text and passes both to
    ''' GetFundGrpLookUpData.
    ''' </summary>
    Public Function GetFundGroupLookUp(v_sFundGrp As String, v_sTop As String) As dsSDFTran.paaDORDAVIOFundGrpSdfLookUpDataTable Implements ISDFTranService.GetFundGroupLookUp
        Dim RecordCount As Integer = Val(GetSetting(g_CompanyID, "LookUpCount"))
        Dim ta As New dsSDFTranTableAdapters.paaDORDAVIOFundGrpSdfLookUpTableAdapter
        ta.Connection = GetConnection()
        ' Same TOP rule as GetFundLookUp.
        If v_sTop <> "" Then v_sTop = "TOP " & RecordCount

        ' Quotes are doubled as in GetSecurityLookUpByProductType, so callers pass the raw group
        ' text.
        v_sFundGrp = Replace(v_sFundGrp, "'", "''")

        Return ta.GetFundGrpLookUpData(v_sFundGrp, v_sTop)
    End Function

    ''' <summary>
    ''' Returns the same group table type as GetFundGroup, filtered by the group type passed in.
    ''' </summary>
    Public Function GetFundGroupByFundGrpType(v_sFundGrpType As String) As dsSDFTran.aaDORDAVIOFundGrpSdfDataTable Implements ISDFTranService.GetFundGroupByFundGrpType
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundGroupType(v_sFundGrpType)
    End Function

    ''' <summary>
    ''' The user ID is passed to GetDataByDARUser unchanged, and the same group table type is
    ''' returned.
    ''' </summary>
    Public Function GetFundGroupByDARUserID(v_sUserID As String) As dsSDFTran.aaDORDAVIOFundGrpSdfDataTable Implements ISDFTranService.GetFundGroupByDARUserID
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByDARUser(v_sUserID)
    End Function
    ''' <summary>
    ''' Saves fund group rows by row state, audited under Category.Wizard before the Update call.
    ''' </summary>
    Public Sub UpdateaaDORDAVIOFundGrpSdf(v_DT As dsSDFTran.aaDORDAVIOFundGrpSdfDataTable) Implements ISDFTranService.UpdateaaDORDAVIOFundGrpSdf
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOFundGrpSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Wizard, ta, , v_DT)
        ta.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Returns the table of the adapter's GetData query, which is a different type from the fund
    ''' table that UpdateFund accepts.
    ''' </summary>
    Public Function GetTbl_aaDORDAVIOFundSDF() As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable Implements ISDFTranService.GetTbl_aaDORDAVIOFundSDF
        Dim ta As New dsSDFTranTableAdapters.tbl_aaDORDAVIOFundSDFAllTableAdapter
        Dim DT As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable
        ta.Connection = GetConnection()
        DT = ta.GetData
        Return DT
    End Function

    ''' <summary>
    ''' Same table type as GetTbl_aaDORDAVIOFundSDF, narrowed by GetDataByFundCode.
    ''' </summary>
    Public Function GetTbl_aaDORDAVIOFundSDFByFundCode(v_sFundCode As String) As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable Implements ISDFTranService.GetTbl_aaDORDAVIOFundSDFByFundCode
        Dim ta As New dsSDFTranTableAdapters.tbl_aaDORDAVIOFundSDFAllTableAdapter
        Dim DT As dsSDFTran.tbl_aaDORDAVIOFundSDFAllDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByFundCode(v_sFundCode)
        Return DT
    End Function

    ''' <summary>
    ''' Returns the table of the adapter's GetData query, which is a different type from the
    ''' security table that AddGeneralSecurity saves.
    ''' </summary>
    Public Function GetTbl_aaDORDAVIOSecuritySDF() As dsSDFTran.tbl_aaDORDAVIOSecuritySDFAllDataTable Implements ISDFTranService.GetTbl_aaDORDAVIOSecuritySDF
        Dim ta As New dsSDFTranTableAdapters.tbl_aaDORDAVIOSecuritySDFAllTableAdapter
        Dim DT As dsSDFTran.tbl_aaDORDAVIOSecuritySDFAllDataTable
        ta.Connection = GetConnection()
        DT = ta.GetData
        Return DT
    End Function
    ''' <summary>
    ''' Same table type as GetTbl_aaDORDAVIOSecuritySDF, narrowed by GetDataByStockCode.
    ''' </summary>
    Public Function GetTbl_aaDORDAVIOSecuritySDFByStockCode(v_sStockCode As String) As dsSDFTran.tbl_aaDORDAVIOSecuritySDFAllDataTable Implements ISDFTranService.GetTbl_aaDORDAVIOSecuritySDFByStockCode
        Dim ta As New dsSDFTranTableAdapters.tbl_aaDORDAVIOSecuritySDFAllTableAdapter
        Dim DT As dsSDFTran.tbl_aaDORDAVIOSecuritySDFAllDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByStockCode(v_sStockCode)
        Return DT
    End Function
    ''' <summary>
    ''' Reads from the dsSDFEquity dataset, which is also used by UpdImpRatio and DeleteImpRatio.
    ''' </summary>
    Public Function GetImpRatioByFund(v_sFundCode As String) As dsSDFEquity.aaDORDAVIOImpureRatioPdfDataTable Implements ISDFTranService.GetImpRatioByFund
        Dim ta As New dsSDFEquityTableAdapters.aaDORDAVIOImpureRatioPdfTableAdapter
        Dim DT As dsSDFEquity.aaDORDAVIOImpureRatioPdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByFundCode(v_sFundCode)
        Return DT
    End Function

    ''' <summary>
    ''' Runs the same fund-and-stock query that UpdImpRatio and DeleteImpRatio use to find their
    ''' row.
    ''' </summary>
    Public Function GetImpRatioByFundStock(v_sFundCode As String, v_sStockCode As String) As dsSDFEquity.aaDORDAVIOImpureRatioPdfDataTable Implements ISDFTranService.GetImpRatioByFundStock
        Dim ta As New dsSDFEquityTableAdapters.aaDORDAVIOImpureRatioPdfTableAdapter
        Dim DT As dsSDFEquity.aaDORDAVIOImpureRatioPdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByFundStock(v_sFundCode, v_sStockCode)
        Return DT
    End Function

    ''' <summary>
    ''' Inserts the ratio for a fund and stock pair, or overwrites the first stored row for that
    ''' pair. Either way the row is stamped with FendarenUtility.G_dtSysNow and the caller. Returns
    ''' True on success; any error is rethrown, so False never reaches the caller.
    ''' </summary>
    Public Function UpdImpRatio(v_sFundCode As String, v_sStockCode As String, v_dImpRatio As Double) As Boolean Implements ISDFTranService.UpdImpRatio
        Try
            ' The False value is never returned, because the Catch block rethrows; it only remains
            ' if control left without reaching the assignment of True.
            UpdImpRatio = False
            Dim ta As New dsSDFEquityTableAdapters.aaDORDAVIOImpureRatioPdfTableAdapter
            ta.Connection = GetConnection()
            Dim DT As New dsSDFEquity.aaDORDAVIOImpureRatioPdfDataTable
            ' A single query feeds both branches below: an empty result leads to an insert, and
            ' any result leads to an overwrite of row 0.
            DT = ta.GetDataByFundStock(v_sFundCode, v_sStockCode)
            If DT.Rows.Count = 0 Then
                ' The typed Add method appends an Added row, with the values in this order: fund,
                ' stock, ratio, system time, caller.
                DT.AddaaDORDAVIOImpureRatioPdfRow(v_sFundCode, v_sStockCode, v_dImpRatio, FendarenUtility.G_dtSysNow, ServiceSecurityContext.Current.PrimaryIdentity.Name)
            Else
                ' Rows after row 0 for the same pair are left untouched.
                DT(0).ImpureRatio = v_dImpRatio
                DT(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                DT(0).KeyInDate = FendarenUtility.G_dtSysNow
            End If
            ' No AuditLog call precedes this Update, unlike most other saves in this class. The
            ' row state chooses between insert and update.
            ta.Update(DT)
            UpdImpRatio = True
        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Deletes only the first stored row for the pair. Returns True even when no row existed, and
    ''' rethrows any error instead of returning False.
    ''' </summary>
    Public Function DeleteImpRatio(v_sFundCode As String, v_sStockCode As String) As Boolean Implements ISDFTranService.DeleteImpRatio
        Try
            DeleteImpRatio = False
            Dim ta As New dsSDFEquityTableAdapters.aaDORDAVIOImpureRatioPdfTableAdapter
            ta.Connection = GetConnection()

            Dim DT As New dsSDFEquity.aaDORDAVIOImpureRatioPdfDataTable
            DT = ta.GetDataByFundStock(v_sFundCode, v_sStockCode)
            If DT.Rows.Count <> 0 Then
                ' Delete only marks the row as Deleted; the database row is removed by the Update
                ' call on the next line.
                DT(0).Delete()
                ' No AuditLog call is made before this delete.
                ta.Update(DT)
            End If
            DeleteImpRatio = True
        Catch ex As Exception
            Throw
        End Try

    End Function
    ''' <summary>
    ''' Follows the same audit-then-Update order as UpdateStrategy, but logs under Category.Setting.
    ''' Row states decide inserts, updates and deletes, and an empty table is not guarded against.
    ''' </summary>
    Public Sub UpdateAmla(v_DT As dsSDFTran.aaAAAAMLAsdfDataTable) Implements ISDFTranService.UpdateAmla
        Dim ta As New dsSDFTranTableAdapters.aaAAAAMLAsdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Setting, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' The fund code is passed to GetDataByFundCode unchanged.
    ''' </summary>
    Public Function GetAmlaByFundCode(v_Code As String) As dsSDFTran.aaAAAAMLAsdfDataTable Implements ISDFTranService.GetAmlaByFundCode
        Dim ta As New dsSDFTranTableAdapters.aaAAAAMLAsdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundCode(v_Code)
    End Function
    ''' <summary>
    ''' Same pattern as UpdateAmla, applied to the tax payer table and logged under
    ''' Category.Setting.
    ''' </summary>
    Public Sub UpdateTaxPayer(v_DT As dsSDFTran.aaDORDAVIOTaxPayerSdfDataTable) Implements ISDFTranService.UpdateTaxPayer
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOTaxPayerSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Setting, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Returns the tax payer rows for the client code passed in.
    ''' </summary>
    Public Function GetTaxPayerByClientCode(v_ClientCode As String) As dsSDFTran.aaDORDAVIOTaxPayerSdfDataTable Implements ISDFTranService.GetTaxPayerByClientCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOTaxPayerSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByClientCode(v_ClientCode)
    End Function
    ''' <summary>
    ''' Same audit-then-Update pattern as UpdateAmla, applied to the principal table.
    ''' </summary>
    Public Sub UpdateAmlaPrincipal(v_DT As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable) Implements ISDFTranService.UpdateAmlaPrincipal
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaPrincipalSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Setting, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Returns every principal row for the fund, the same table type that UpdateAmlaPrincipal
    ''' accepts.
    ''' </summary>
    Public Function GetAmlaPrincipalByFundCode(v_Code As String) As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable Implements ISDFTranService.GetAmlaPrincipalByFundCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaPrincipalSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundCode(v_Code)
    End Function
    ''' <summary>
    ''' Narrows GetAmlaPrincipalByFundCode to a single principal, with the arguments passed in the
    ''' same order.
    ''' </summary>
    Public Function GetAmlaPrincipalByFundCodeAndPrincipal(v_Code As String, v_Principal As String) As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable Implements ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipal
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaPrincipalSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundAndPrincipal(v_Code, v_Principal)
    End Function
    ''' <summary>
    ''' Returns the principal rows from the adapter's GetData query, with no filter argument.
    ''' </summary>
    Public Function GetAmlaPrincipalSdf() As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable Implements ISDFTranService.GetAmlaPrincipalSdf
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaPrincipalSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetData
    End Function
    ''' <summary>
    ''' Returns the investment criteria rows from the adapter's GetData query, with no filter
    ''' argument.
    ''' </summary>
    Public Function GetAmlaInvestmentCriteriaSdf() As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable Implements ISDFTranService.GetAmlaInvestmentCriteriaSdf
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaInvestmentCriteriaSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetData
    End Function
    ''' <summary>
    ''' Same audit-then-Update pattern under Category.Setting, applied to investment criteria.
    ''' </summary>
    Public Sub UpdateAmlaInvestmentCriteria(v_DT As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable) Implements ISDFTranService.UpdateAmlaInvestmentCriteria
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaInvestmentCriteriaSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Setting, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' The fund code is passed to GetDataByFundCode unchanged.
    ''' </summary>
    Public Function GetAmlaInvestmentCriteriaByFundCode(v_Code As String) As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable Implements ISDFTranService.GetAmlaInvestmentCriteriaByFundCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaInvestmentCriteriaSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundCode(v_Code)
    End Function
    ''' <summary>
    ''' Same audit-then-Update pattern under Category.Setting, applied to tagging rows.
    ''' </summary>
    Public Sub UpdateAmlaTagging(v_DT As dsSDFTran.aaDORDAVIOAmlaTaggingSdfDataTable) Implements ISDFTranService.UpdateAmlaTagging
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaTaggingSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Setting, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Returns every tagging row for the fund, the same type that UpdateAmlaTagging accepts.
    ''' </summary>
    Public Function GetAmlaTaggingByFundCode(v_sFundCode As String) As dsSDFTran.aaDORDAVIOAmlaTaggingSdfDataTable Implements ISDFTranService.GetAmlaTaggingByFundCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaTaggingSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundCode(v_sFundCode)
    End Function

    ''' <summary>
    ''' Narrows the tagging query by principal and control person, passing the arguments in the same
    ''' order.
    ''' </summary>
    Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(v_sFundCode As String, v_sPrincipal As String, v_sControlPerson As String) As dsSDFTran.aaDORDAVIOAmlaTaggingSdfDataTable Implements ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaTaggingSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundAndPrincipalAndControlPerson(v_sFundCode, v_sPrincipal, v_sControlPerson)
    End Function
    ''' <summary>
    ''' Same audit-then-Update pattern under Category.Setting, applied to control person rows.
    ''' </summary>
    Public Sub UpdateAmlaControlPerson(v_DT As dsSDFTran.aaDORDAVIOAmlaControlPersonSdfDataTable) Implements ISDFTranService.UpdateAmlaControlPerson
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaControlPersonSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Setting, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Returns the control person rows for a fund and principal pair.
    ''' </summary>
    Public Function GetAmlaControlPersonByFundAndPrincipal(v_sFundCode As String, v_sPrincipal As String) As dsSDFTran.aaDORDAVIOAmlaControlPersonSdfDataTable Implements ISDFTranService.GetAmlaControlPersonByFundAndPrincipal
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaControlPersonSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundAndPrincipal(v_sFundCode, v_sPrincipal)
    End Function
    ''' <summary>
    ''' Adds a control person filter to GetAmlaControlPersonByFundAndPrincipal.
    ''' </summary>
    Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(v_sFundCode As String, v_sPrincipal As String, v_sControlPerson As String) As dsSDFTran.aaDORDAVIOAmlaControlPersonSdfDataTable Implements ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPerson
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaControlPersonSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundAndPrincipalAndControlPerson(v_sFundCode, v_sPrincipal, v_sControlPerson)
    End Function
    ''' <summary>
    ''' Same audit-then-Update pattern under Category.Setting, applied to the AML tax payer table.
    ''' This is a separate table type from the one UpdateTaxPayer saves.
    ''' </summary>
    Public Sub UpdateAmlaTaxPayer(v_DT As dsSDFTran.aaDORDAVIOAmlaTaxPayerSdfDataTable) Implements ISDFTranService.UpdateAmlaTaxPayer
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaTaxPayerSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Setting, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Returns the AML tax payer rows filtered by fund and principal.
    ''' </summary>
    Public Function GetAmlaTaxPayerByFundAndPrincipal(v_sFundCode As String, v_sPrincipal As String) As dsSDFTran.aaDORDAVIOAmlaTaxPayerSdfDataTable Implements ISDFTranService.GetAmlaTaxPayerByFundAndPrincipal
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaTaxPayerSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundAndPrincipal(v_sFundCode, v_sPrincipal)
    End Function
    ''' <summary>
    ''' Filters by fund and control person instead of by principal.
    ''' </summary>
    Public Function GetAmlaTaxPayerByFundAndControlPerson(v_sFundCode As String, v_sControlPerson As String) As dsSDFTran.aaDORDAVIOAmlaTaxPayerSdfDataTable Implements ISDFTranService.GetAmlaTaxPayerByFundAndControlPerson
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaTaxPayerSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundAndControlPerson(v_sFundCode, v_sControlPerson)
    End Function

    ''' <summary>
    ''' The only AML tax payer read that is not narrowed by fund.
    ''' </summary>
    Public Function GetAmlaTaxPayerByControlPerson(v_sControlPerson As String) As dsSDFTran.aaDORDAVIOAmlaTaxPayerSdfDataTable Implements ISDFTranService.GetAmlaTaxPayerByControlPerson
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAmlaTaxPayerSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByControlPerson(v_sControlPerson)
    End Function

    ''' <summary>
    ''' Same audit-then-Update pattern under Category.Setting, applied to address rows.
    ''' </summary>
    Public Sub UpdateAddress(v_DT As dsSDFTran.aaDORDAVIOAddressSdfDataTable) Implements ISDFTranService.UpdateAddress
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAddressSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(Category.Setting, ta, , v_DT)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Returns every address row for the fund code passed in.
    ''' </summary>
    Public Function GetAddressByFundCode(v_Code As String) As dsSDFTran.aaDORDAVIOAddressSdfDataTable Implements ISDFTranService.GetAddressByFundCode
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAddressSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundCode(v_Code)
    End Function
    ''' <summary>
    ''' Narrows GetAddressByFundCode to one principal.
    ''' </summary>
    Public Function GetAddressByFundCodeAndPrincipal(v_Code As String, v_Principal As String) As dsSDFTran.aaDORDAVIOAddressSdfDataTable Implements ISDFTranService.GetAddressByFundCodeAndPrincipal
        Dim ta As New dsSDFTranTableAdapters.aaDORDAVIOAddressSdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByFundAndPrincipal(v_Code, v_Principal)
    End Function
    ''' <summary>
    ''' Saves the cash table first and the general security table second, both audited under
    ''' Category.Wizard. Any exception, including one thrown by AuditLog, is logged with the method
    ''' name and turned into False, so the caller never sees the exception itself.
    ''' </summary>
    Public Function AddCshStockSecurityWizard(DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) As Boolean Implements ISDFTranService.AddCshStockSecurityWizard
        Try
            ' All writes below join one TransactionScope, and nothing is committed unless every
            ' step reaches scope.Complete. A table with no rows is skipped, so a call with only
            ' empty tables still completes and returns True.
            Using scope As New TransactionScope
                If DTCsh.Rows.Count > 0 Then
                    Dim qTaCsh As New dsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter
                    ' Each adapter gets its own connection from GetConnection. For the writes to
                    ' be undone together, these connections must enlist in the ambient transaction
                    ' that the scope creates.
                    qTaCsh.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaCsh, , DTCsh)
                    qTaCsh.Update(DTCsh)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If
                ' This line is reached only when every save above has returned without throwing.
                ' If it is skipped, End Using rolls back every write made in this call.
                scope.Complete()
            End Using
            ' The commit happens when the completed scope is disposed at End Using. A commit
            ' failure there is caught below as well and returns False.
            AddCshStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "AddCshStockSecurityWizard")
            AddCshStockSecurityWizard = False
        End Try
    End Function
    ''' <summary>
    ''' v_qStockCode keys both the rating lookups and the maturity update. EffectMaturity is
    ''' compared only when v_qRadioIndex is 1, and any other index leaves the position master rows
    ''' untouched.
    ''' </summary>
    Public Function AddBndStockSecurityWizard(DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, DTRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable, EffectMaturity As Date, v_qStockCode As String, v_qRadioIndex As Integer) As Boolean Implements ISDFTranService.AddBndStockSecurityWizard
        Try
            ' Same all-or-nothing scope and error handling as AddCshStockSecurityWizard. The
            ' rating and maturity writes below are undone too if any step fails.
            Using scope As New TransactionScope
                If DTBnd.Rows.Count > 0 Then
                    Dim qTaBnd As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
                    qTaBnd.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaBnd, , DTBnd)
                    qTaBnd.Update(DTBnd)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If
                ' Each rating row is checked against the latest stored rating of v_qStockCode for
                ' the same agency. If the rank matches the stored latest rank, nothing is written.
                ' If the rank differs, the stored row is either overwritten (same history date) or
                ' a new dated history row is added.
                For I As Integer = 0 To DTRating.Rows.Count - 1
                    ' Each loop turn creates a new adapter and a new connection, all inside the
                    ' same scope.
                    Dim qTaBaseRating As New dsSDFBondTableAdapters.aaBNDSecurityRatingPDFTableAdapter
                    qTaBaseRating.Connection = GetConnection()
                    Dim DTSecRatingBase As dsSDFBond.aaBNDSecurityRatingPDFDataTable

                    ' The lookup always uses v_qStockCode, not the row's own qStockCode, so every
                    ' row of DTRating is compared as if it belonged to that one stock.
                    DTSecRatingBase = qTaBaseRating.GetLatestDateRatingByStockCodeNAgency(v_qStockCode, DTRating.Rows(I).Item("Agency"))

                    ' This agency has no earlier rating. Update then saves only row I, so rows for
                    ' other agencies are still checked on their own turn.
                    If DTSecRatingBase.Rows.Count = 0 Then
                        ' On this path only KeyInDate is stamped; KeyInBy and HistoryDate keep
                        ' whatever the caller placed in the row.
                        DTRating.Rows(I).Item("KeyInDate") = FendarenUtility.G_dtSysNow
                        Dim qTaRating As New dsSDFBondTableAdapters.aaBNDSecurityRatingPDFTableAdapter
                        qTaRating.Connection = GetConnection()
                        AuditLog(Category.Setting, qTaRating, , DTRating)
                        ' Update on a single row writes according to that row's state. Example: an
                        ' Added row is inserted, while an Unchanged row sends nothing.
                        qTaRating.Update(DTRating.Rows(I))
                    Else
                        ' The ranks are compared as the untyped column values, so a rank equal to
                        ' the stored latest rank skips both the overwrite and the insert below.
                        If DTSecRatingBase.Rows(0).Item("qRank") <> DTRating.Rows(I).Item("qRank") Then
                            ' Before comparing dates or saving, the new rating is dated with the
                            ' current business date from GetBoBizDate and stamped with the system
                            ' time and the caller.
                            DTRating.Rows(I).Item("HistoryDate") = FendarenUtility.GetBoBizDate(0, 0)
                            DTRating.Rows(I).Item("KeyInDate") = FendarenUtility.G_dtSysNow
                            DTRating.Rows(I).Item("KeyInBy") = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            ' If the latest stored rating already carries the current business
                            ' date, that row is overwritten in place, so this path never adds a
                            ' second row for the same stock, agency and history date. Example:
                            ' stored latest row has the current date and rank 3, new rank is 5, so
                            ' the stored row becomes rank 5. Had the stored row been dated an
                            ' earlier day, a new rank-5 row would be inserted and the rank-3 row
                            ' kept as history.
                            If DTSecRatingBase.Rows(0).Item("HistoryDate") = DTRating.Rows(I).Item("HistoryDate") Then
                                ' Copying these four values turns the stored row Modified, so
                                ' Update sends an update; its HistoryDate, stock code and agency
                                ' stay as they were.
                                DTSecRatingBase.Rows(0).Item("qRank") = DTRating.Rows(I).Item("qRank")
                                DTSecRatingBase.Rows(0).Item("Rating") = DTRating.Rows(I).Item("Rating")
                                DTSecRatingBase.Rows(0).Item("KeyInDate") = DTRating.Rows(I).Item("KeyInDate")
                                DTSecRatingBase.Rows(0).Item("KeyInBy") = DTRating.Rows(I).Item("KeyInBy")
                                Dim qTaRating As New dsSDFBondTableAdapters.aaBNDSecurityRatingPDFTableAdapter
                                qTaRating.Connection = GetConnection()
                                ' The audit here receives the stored table rather than DTRating,
                                ' because that is the table being written.
                                AuditLog(Category.Setting, qTaRating, , DTSecRatingBase)
                                qTaRating.Update(DTSecRatingBase)
                            Else
                                Dim qTaRating As New dsSDFBondTableAdapters.aaBNDSecurityRatingPDFTableAdapter
                                qTaRating.Connection = GetConnection()
                                AuditLog(Category.Setting, qTaRating, , DTRating)
                                ' Insert takes every value from row I, including row I's own
                                ' qStockCode rather than v_qStockCode. Row I's state is not
                                ' changed by this call.
                                qTaRating.Insert(DTRating.Rows(I).Item("HistoryDate"), DTRating.Rows(I).Item("qStockCode"), DTRating.Rows(I).Item("Agency"), DTRating.Rows(I).Item("qRank"), DTRating.Rows(I).Item("Rating"), DTRating.Rows(I).Item("KeyInDate"), DTRating.Rows(I).Item("KeyInBy"))
                            End If
                        End If
                    End If
                Next

                ' With radio index 1 and a changed effective maturity, the new date is pushed into
                ' the position master rows of v_qStockCode. This reads DTBnd(0), so DTBnd must
                ' hold at least one row in this case. An empty table throws, and the whole wizard
                ' rolls back and returns False.
                If v_qRadioIndex = 1 Then
                    ' EffectMaturity is compared with the effective maturity in the caller's bond
                    ' row, not with a value read back from the database.
                    If Not EffectMaturity = DTBnd(0).EffectiveMaturity Then
                        Dim qTaMst As New BoDORDAVIOPositionMstHstTableAdapter
                        qTaMst.Connection = GetConnection()
                        ' This write joins the same scope, so if it fails, the bond, security and
                        ' rating writes above are undone as well.
                        qTaMst.UpdateBndMstMaturityDateMstFlagOne(EffectMaturity, v_qStockCode)
                    End If
                End If

                scope.Complete()
            End Using
            AddBndStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "AddBndStockSecurityWizard")
            AddBndStockSecurityWizard = False
        End Try
    End Function
    ''' <summary>
    ''' Same scope and error handling as AddCshStockSecurityWizard. The equity table is saved before
    ''' the general security table, and both are audited under Category.Wizard.
    ''' </summary>
    Public Function AddEqtStockSecurityWizard(DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) As Boolean Implements ISDFTranService.AddEqtStockSecurityWizard
        Try
            Using scope As New TransactionScope
                If DTEqt.Rows.Count > 0 Then
                    Dim qTaEqt As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
                    qTaEqt.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaEqt, , DTEqt)
                    qTaEqt.Update(DTEqt)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If

                scope.Complete()
            End Using
            AddEqtStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "AddEqtStockSecurityWizard")
            AddEqtStockSecurityWizard = False
        End Try
    End Function
    ''' <summary>
    ''' Same structure as the other Add wizards, except that the product table is audited under
    ''' Category.Enquiry while the security table uses Category.Wizard.
    ''' </summary>
    Public Function AddProStockSecurityWizard(DTPro As dsProProFo.aaProSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) As Boolean Implements ISDFTranService.AddProStockSecurityWizard
        Try
            Using scope As New TransactionScope
                If DTPro.Rows.Count > 0 Then
                    Dim qTaPro As New dsProProFoTableAdapters.aaProSecurityPdfTableAdapter
                    qTaPro.Connection = GetConnection()
                    AuditLog(Category.Enquiry, qTaPro, , DTPro)
                    qTaPro.Update(DTPro)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If

                scope.Complete()
            End Using
            AddProStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "AddProStockSecurityWizard")
            AddProStockSecurityWizard = False
        End Try
    End Function
    ''' <summary>
    ''' Same structure as AddCshStockSecurityWizard, with the derivative table saved first, then the
    ''' general security table.
    ''' </summary>
    Public Function AddDerStockSecurityWizard(DTDer As dsSDFDer.aaDerSecurityPdfDataTable, DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable) As Boolean Implements ISDFTranService.AddDerStockSecurityWizard
        Try
            Using scope As New TransactionScope
                If DTDer.Rows.Count > 0 Then
                    Dim qTaDer As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter
                    qTaDer.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaDer, , DTDer)
                    qTaDer.Update(DTDer)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If
                scope.Complete()
            End Using
            AddDerStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "AddDerStockSecurityWizard")
            AddDerStockSecurityWizard = False
        End Try
    End Function

    Public Function DupCshStockSecurityWizard(DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, DTRpt As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable, DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean Implements ISDFTranService.DupCshStockSecurityWizard
        Try
            ' Same all-or-nothing scope as the Add wizards. The delete-then-save of report
            ' attributes and limits below is also rolled back if a later step fails.
            Using scope As New TransactionScope
                If DTCsh.Rows.Count > 0 Then
                    Dim qTaCsh As New dsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter
                    qTaCsh.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaCsh, , DTCsh)
                    qTaCsh.Update(DTCsh)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If
                If DTRpt.Rows.Count > 0 Then
                    ' Report attributes are replaced, not merged. Every stored row for the stock
                    ' code of DTRpt's first row is deleted, then DTRpt is saved. All rows of DTRpt
                    ' are expected to share that stock code, because only that code's old rows are
                    ' cleared.
                    Dim taRAttr As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
                    taRAttr.Connection = GetConnection()
                    Dim DTRAttr As New dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable
                    ' The stock code of row 0 selects which stored rows are cleared, so rows in
                    ' DTRpt that carry another code do not clear their own stock's old rows.
                    DTRAttr = taRAttr.GetDataByStockCode(DTRpt(0).qStockCode)
                    If DTRAttr.Rows.Count > 0 Then
                        ' Delete on rows fetched from the database only marks them Deleted. They
                        ' stay in the collection until the changes are accepted, so deleting
                        ' inside For Each does not disturb the enumeration.
                        For Each row As dsClReportWizard.aaDORDAVIORptAttributeSdfRow In DTRAttr
                            row.Delete()
                        Next
                    End If
                    ' AuditLog runs even when nothing was fetched; in that case the Update that
                    ' follows writes nothing.
                    AuditLog(Category.Wizard, taRAttr, , DTRAttr)
                    ' The deletes are sent before DTRpt is saved, so the old attribute rows are
                    ' already gone when the new ones are added in the same transaction.
                    taRAttr.Update(DTRAttr)

                    ' A new adapter and connection are created to save DTRpt, replacing the
                    ' adapter used for the deletes.
                    taRAttr = New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
                    taRAttr.Connection = GetConnection()
                    AuditLog(Category.Wizard, taRAttr, , DTRpt)
                    ' Only rows in DTRpt marked as Added are inserted. Example: DTRpt holds three
                    ' Added rows for one stock that had two stored rows; the two are deleted, then
                    ' the three are inserted.
                    taRAttr.Update(DTRpt)
                End If
                If DTLimit.Rows.Count > 0 Then
                    ' Compliance limits use the same replace pattern, keyed on the stock code of
                    ' DTLimit's first row. All rows in DTLimit are expected to carry that code.
                    Dim taLimit As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    taLimit.Connection = GetConnection()
                    Dim DTLimit2 As New dsSDFCompliance._Limit_StockAttributeDataTable
                    ' Row 0 of DTLimit chooses the stock whose stored limits are cleared, as with
                    ' DTRpt above.
                    DTLimit2 = taLimit.GetDataByStockCode(DTLimit(0).qStockCode)
                    If DTLimit2.Rows.Count > 0 Then
                        For Each row As dsSDFCompliance._Limit_StockAttributeRow In DTLimit2
                            row.Delete()
                        Next
                    End If
                    AuditLog(Category.Wizard, taLimit, , DTLimit2)
                    ' The deletes are sent before DTLimit is saved, so the old and new limit rows
                    ' for the stock never exist side by side in this transaction.
                    taLimit.Update(DTLimit2)

                    taLimit = New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    taLimit.Connection = GetConnection()
                    AuditLog(Category.Wizard, taLimit, , DTLimit)
                    ' Rows in DTLimit are written by their state, so they must be Added to be
                    ' inserted after the clear.
                    taLimit.Update(DTLimit)
                End If


                scope.Complete()
            End Using
            DupCshStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "DupCshStockSecurityWizard")
            DupCshStockSecurityWizard = False
        End Try
    End Function
    ''' <summary>
    ''' Bond and security rows are saved first, then report attributes and limits are replaced as in
    ''' DupCshStockSecurityWizard, then ratings are saved, all in one scope.
    ''' </summary>
    Public Function DupBndStockSecurityWizard(DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, DTRpt As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable, DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable, DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable) As Boolean Implements ISDFTranService.DupBndStockSecurityWizard
        Try
            Using scope As New TransactionScope
                If DTBnd.Rows.Count > 0 Then
                    Dim qTaBnd As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
                    qTaBnd.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaBnd, , DTBnd)
                    qTaBnd.Update(DTBnd)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If
                If DTRpt.Rows.Count > 0 Then
                    Dim taRAttr As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
                    taRAttr.Connection = GetConnection()
                    Dim DTRAttr As New dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable
                    ' Same replace pattern as DupCshStockSecurityWizard: the stored attributes for
                    ' row 0's stock code are deleted first.
                    DTRAttr = taRAttr.GetDataByStockCode(DTRpt(0).qStockCode)
                    If DTRAttr.Rows.Count > 0 Then
                        For Each row As dsClReportWizard.aaDORDAVIORptAttributeSdfRow In DTRAttr
                            row.Delete()
                        Next
                    End If
                    AuditLog(Category.Wizard, taRAttr, , DTRAttr)
                    taRAttr.Update(DTRAttr)

                    taRAttr = New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
                    taRAttr.Connection = GetConnection()
                    AuditLog(Category.Wizard, taRAttr, , DTRpt)
                    taRAttr.Update(DTRpt)
                End If
                If DTLimit.Rows.Count > 0 Then
                    Dim taLimit As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    taLimit.Connection = GetConnection()
                    Dim DTLimit2 As New dsSDFCompliance._Limit_StockAttributeDataTable
                    ' Limits use the same delete-then-save order, keyed on DTLimit's first row.
                    DTLimit2 = taLimit.GetDataByStockCode(DTLimit(0).qStockCode)
                    If DTLimit2.Rows.Count > 0 Then
                        For Each row As dsSDFCompliance._Limit_StockAttributeRow In DTLimit2
                            row.Delete()
                        Next
                    End If
                    AuditLog(Category.Wizard, taLimit, , DTLimit2)
                    taLimit.Update(DTLimit2)

                    taLimit = New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    taLimit.Connection = GetConnection()
                    AuditLog(Category.Wizard, taLimit, , DTLimit)
                    taLimit.Update(DTLimit)
                End If

                ' Ratings here are saved as given, without the comparison against the latest
                ' stored rating that AddBndStockSecurityWizard performs.
                If DTSecRating.Rows.Count > 0 Then
                    Dim qTaRating As New dsSDFBondTableAdapters.aaBNDSecurityRatingPDFTableAdapter
                    qTaRating.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaRating, , DTSecRating)
                    ' Update writes the rating rows by their state, so Added rows are inserted as
                    ' given.
                    qTaRating.Update(DTSecRating)
                End If


                scope.Complete()
            End Using
            DupBndStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "DupBndStockSecurityWizard")
            DupBndStockSecurityWizard = False
        End Try
    End Function
    ''' <summary>
    ''' Same steps as DupCshStockSecurityWizard, with the equity table saved first in place of the
    ''' cash table.
    ''' </summary>
    Public Function DupEqtStockSecurityWizard(DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, DTRpt As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable, DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean Implements ISDFTranService.DupEqtStockSecurityWizard
        Try
            Using scope As New TransactionScope
                If DTEqt.Rows.Count > 0 Then
                    Dim qTaEqt As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
                    qTaEqt.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaEqt, , DTEqt)
                    qTaEqt.Update(DTEqt)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If
                If DTRpt.Rows.Count > 0 Then
                    Dim taRAttr As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
                    taRAttr.Connection = GetConnection()
                    Dim DTRAttr As New dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable
                    ' The stored attributes for row 0's stock code are deleted before DTRpt is
                    ' saved.
                    DTRAttr = taRAttr.GetDataByStockCode(DTRpt(0).qStockCode)
                    If DTRAttr.Rows.Count > 0 Then
                        For Each row As dsClReportWizard.aaDORDAVIORptAttributeSdfRow In DTRAttr
                            row.Delete()
                        Next
                    End If
                    AuditLog(Category.Wizard, taRAttr, , DTRAttr)
                    taRAttr.Update(DTRAttr)

                    taRAttr = New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
                    taRAttr.Connection = GetConnection()
                    AuditLog(Category.Wizard, taRAttr, , DTRpt)
                    taRAttr.Update(DTRpt)
                End If
                If DTLimit.Rows.Count > 0 Then
                    Dim taLimit As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    taLimit.Connection = GetConnection()
                    Dim DTLimit2 As New dsSDFCompliance._Limit_StockAttributeDataTable
                    ' The stored limits for row 0's stock code are deleted before DTLimit is
                    ' saved.
                    DTLimit2 = taLimit.GetDataByStockCode(DTLimit(0).qStockCode)
                    If DTLimit2.Rows.Count > 0 Then
                        For Each row As dsSDFCompliance._Limit_StockAttributeRow In DTLimit2
                            row.Delete()
                        Next
                    End If
                    AuditLog(Category.Wizard, taLimit, , DTLimit2)
                    taLimit.Update(DTLimit2)

                    taLimit = New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    taLimit.Connection = GetConnection()
                    AuditLog(Category.Wizard, taLimit, , DTLimit)
                    taLimit.Update(DTLimit)
                End If

                scope.Complete()
            End Using
            DupEqtStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "DupEqtStockSecurityWizard")
            DupEqtStockSecurityWizard = False
        End Try
    End Function
    ''' <summary>
    ''' Same steps as DupCshStockSecurityWizard, with the derivative table saved first in place of
    ''' the cash table.
    ''' </summary>
    Public Function DupDerStockSecurityWizard(DTSec As dsSDFTran.aaDORDAVIOSecuritySdfDataTable, DTDer As dsSDFDer.aaDerSecurityPdfDataTable, DTRpt As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable, DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean Implements ISDFTranService.DupDerStockSecurityWizard
        Try
            Using scope As New TransactionScope
                If DTDer.Rows.Count > 0 Then
                    Dim qTaDer As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter
                    qTaDer.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaDer, , DTDer)
                    qTaDer.Update(DTDer)
                End If
                If DTSec.Rows.Count > 0 Then
                    Dim qTaSec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    qTaSec.Connection = GetConnection()
                    AuditLog(Category.Wizard, qTaSec, , DTSec)
                    qTaSec.Update(DTSec)
                End If
                If DTRpt.Rows.Count > 0 Then
                    Dim taRAttr As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
                    taRAttr.Connection = GetConnection()
                    Dim DTRAttr As New dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable
                    ' The stored attributes for row 0's stock code are deleted before DTRpt is
                    ' saved.
                    DTRAttr = taRAttr.GetDataByStockCode(DTRpt(0).qStockCode)
                    If DTRAttr.Rows.Count > 0 Then
                        For Each row As dsClReportWizard.aaDORDAVIORptAttributeSdfRow In DTRAttr
                            row.Delete()
                        Next
                    End If
                    AuditLog(Category.Wizard, taRAttr, , DTRAttr)
                    taRAttr.Update(DTRAttr)

                    taRAttr = New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
                    taRAttr.Connection = GetConnection()
                    AuditLog(Category.Wizard, taRAttr, , DTRpt)
                    taRAttr.Update(DTRpt)
                End If
                If DTLimit.Rows.Count > 0 Then
                    Dim taLimit As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    taLimit.Connection = GetConnection()
                    Dim DTLimit2 As New dsSDFCompliance._Limit_StockAttributeDataTable
                    ' The stored limits for row 0's stock code are deleted before DTLimit is
                    ' saved.
                    DTLimit2 = taLimit.GetDataByStockCode(DTLimit(0).qStockCode)
                    If DTLimit2.Rows.Count > 0 Then
                        For Each row As dsSDFCompliance._Limit_StockAttributeRow In DTLimit2
                            row.Delete()
                        Next
                    End If
                    AuditLog(Category.Wizard, taLimit, , DTLimit2)
                    taLimit.Update(DTLimit2)

                    taLimit = New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
                    taLimit.Connection = GetConnection()
                    AuditLog(Category.Wizard, taLimit, , DTLimit)
                    taLimit.Update(DTLimit)
                End If

                scope.Complete()
            End Using
            DupDerStockSecurityWizard = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "DupDerStockSecurityWizard")
            DupDerStockSecurityWizard = False
        End Try
    End Function

    ''' <summary>
    ''' Passes StockCode to the adapter's GetDataByBndLink query and returns the resulting bond
    ''' table, the type that AddBndStockSecurityWizard saves.
    ''' </summary>
    Public Function GetBndSecurityByStockCode(StockCode As String) As dsSDFBond.aaBndSecurityPdfDataTable Implements ISDFTranService.GetBndSecurityByStockCode
        Dim ta As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
        Dim DT As New dsSDFBond.aaBndSecurityPdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByBndLink(StockCode)
        Return DT
    End Function

    ''' <summary>
    ''' Passes StockCode to GetDataByCshLink and returns the cash table that the cash wizards save.
    ''' </summary>
    Public Function GetCshSecurityByStockCode(StockCode As String) As dsSDFCash.aaCshSecurityPdfDataTable Implements ISDFTranService.GetCshSecurityByStockCode
        Dim ta As New dsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter
        Dim DT As New dsSDFCash.aaCshSecurityPdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByCshLink(StockCode)
        Return DT
    End Function

    ''' <summary>
    ''' Passes StockCode to GetDataByEqtLink and returns the equity table that the equity wizards
    ''' save.
    ''' </summary>
    Public Function GetEqtSecurityByStockCode(StockCode As String) As dsSDFEquity.aaEqtSecurityPdfDataTable Implements ISDFTranService.GetEqtSecurityByStockCode
        Dim ta As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
        Dim DT As New dsSDFEquity.aaEqtSecurityPdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByEqtLink(StockCode)
        Return DT
    End Function
    ''' <summary>
    ''' Passes StockCode to GetDataByDerLink and returns the derivative table that the derivative
    ''' wizards save.
    ''' </summary>
    Public Function GetDerSecurityByStockCode(StockCode As String) As dsSDFDer.aaDerSecurityPdfDataTable Implements ISDFTranService.GetDerSecurityByStockCode
        Dim ta As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter
        Dim DT As New dsSDFDer.aaDerSecurityPdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetDataByDerLink(StockCode)
        Return DT
    End Function

    ''' <summary>
    ''' Uses the adapter's GetDataByCode query and returns the product table that
    ''' AddProStockSecurityWizard saves.
    ''' </summary>
    Public Function GetaaProSecurityPdfByStockCode(v_sStockCode As String) As dsProProFo.aaProSecurityPdfDataTable Implements ISDFTranService.GetaaProSecurityPdfByStockCode
        Dim ta As New dsProProFoTableAdapters.aaProSecurityPdfTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetDataByCode(v_sStockCode)
    End Function


End Class
End Namespace
