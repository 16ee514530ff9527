' Exposes a WCF service (it implements ISDFSystemService and reads the caller identity from
' ServiceSecurityContext) over the dsSDFSystem typed dataset. Most methods build a fresh typed
' table adapter, point its Connection at GetConnection(), and either return a typed DataTable from
' one named query or push a caller's table back through Update. Roll-pending, notification and
' event-log work is handed straight to ClassSystem or ClassGenRoll. Writes to the charges chart
' and the diminution table call ClassAudit.AuditLog before the adapter writes. Each call builds
' its own adapter, so no database objects are held on the class between calls.
Imports System.ServiceModel
Imports RiskkSvc.dsSDFSystem
Imports ValmeLor

Namespace RiskkSvc
  ''' <summary>
  ''' Has no fields, so each method depends only on its arguments, GetConnection() and the shared
  ''' helpers it calls.
  ''' </summary>
  Public Class SDFSystemService
    Implements ISDFSystemService

    Public Function GetTranCodeByProductType(ProductType As String) As dsSDFSystem.aaDORDAVIOTransactionSdfDataTable Implements ISDFSystemService.GetTranCodeByProductType
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIOTransactionSdfTableAdapter
      Dim dt As New dsSDFSystem.aaDORDAVIOTransactionSdfDataTable
      ' Setting Connection before querying makes the adapter use the connection GetConnection()
      ' supplies rather than the one configured on the adapter.
      ds.Connection = GetConnection()

      ' The empty table built above is discarded. The caller gets the table the query returns.
      dt = ds.GetDataByProductType(ProductType)
      Return dt
    End Function

    Public Function GetTransactionLookUp(v_sProductType As String) As dsSDFSystem.paaDORDAVIOTransactionSdfListDataTable Implements ISDFSystemService.GetTransactionLookUp
      Dim ds As New dsSDFSystemTableAdapters.paaDORDAVIOTransactionSdfListTableAdapter
      Dim dt As New dsSDFSystem.paaDORDAVIOTransactionSdfListDataTable
      ds.Connection = GetConnection()

      dt = ds.GetData(v_sProductType)
      Return dt
    End Function

    Public Function GetCorpTransactionLookup(v_sTranCode As String, v_sSelectTop As String) As dsSDFSystem.paaDORDAVIOTransactionSdfCorpLookUpDataTable Implements ISDFSystemService.GetCorpTransactionLookup

      ' Val turns an empty or non-numeric setting into 0. The Double result is then converted to
      ' Integer, so "50" gives 50.
      Dim v_sLookUpTop As Integer = Val(RiskkUtility.GetSetting(g_CompanyID, "LookUpCount"))

      Dim ds As New dsSDFSystemTableAdapters.paaDORDAVIOTransactionSdfCorpLookUpTableAdapter
      Dim dt As New dsSDFSystem.paaDORDAVIOTransactionSdfCorpLookUpDataTable
      ds.Connection = GetConnection()

      ' A non-empty prefix gets the configured count appended. For example, "TOP" with a
      ' LookUpCount of 50 becomes "TOP 50". An empty prefix is passed on unchanged, so the count
      ' is used only when the caller asks for it.
      If v_sSelectTop <> "" Then v_sSelectTop = v_sSelectTop + " " + CStr(v_sLookUpTop)

      dt = ds.GetDataCorpTranLookUp(v_sTranCode, v_sSelectTop)
      Return dt
    End Function

    Public Function GetTransactionCodeDetail(v_sPrdType As String, v_sTranCode As String) As dsSDFSystem.aaDORDAVIOTransactionSdfDataTable Implements ISDFSystemService.GetTransactionCodeDetail
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIOTransactionSdfTableAdapter
      Dim dt As New dsSDFSystem.aaDORDAVIOTransactionSdfDataTable
      ds.Connection = GetConnection()

      ' Filters on product type and transaction code together, whereas GetTranCodeByProductType
      ' filters on product type alone.
      dt = ds.GetDataByPrdTrnCode(v_sPrdType, v_sTranCode)
      Return dt

    End Function

    Public Function GetChargeByFundCode(FundCode As String) As dsSDFSystem.BoDORDAVIOChargesChartDataTable Implements ISDFSystemService.GetChargeByFundCode
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIOChargesChartTableAdapter
      ds.Connection = GetConnection()
      Dim dt As New dsSDFSystem.BoDORDAVIOChargesChartDataTable
      ' Returns every charge row for the fund. GetFundCharge narrows this to one charge type.
      dt = ds.GetDataByFundCode(FundCode)
      Return dt
    End Function

    Public Function GetFundCharge(FundCode As String, ChargeType As String) As dsSDFSystem.BoDORDAVIOChargesChartDataTable Implements ISDFSystemService.GetFundCharge
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIOChargesChartTableAdapter
      Dim dt As New dsSDFSystem.BoDORDAVIOChargesChartDataTable
      ds.Connection = GetConnection()
      dt = ds.GetDataByFundChargeCode(FundCode, ChargeType)
      Return dt
    End Function

    Public Sub AddFundCharge(FundCode As String, ChargeType As String) Implements ISDFSystemService.AddFundCharge
      Dim dt As New dsSDFSystem.BoDORDAVIOChargesChartDataTable
      ' Checks for an existing row for this fund and charge pair so that repeated calls do not add
      ' a duplicate. When a row already exists, the method does nothing and raises no error.
      dt = GetFundCharge(FundCode, ChargeType)
      If dt.Count = 0 Then
        Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIOChargesChartTableAdapter
        ds.Connection = GetConnection()
        ' The audit call comes before the insert and names the fund and charge type added.
        ClassAudit.AuditLog(ClassAudit.Category.Wizard, ds, "INSERT", Nothing, New String() {FundCode, ChargeType})
        ' Stamps the row with the server's current time and the calling WCF user's identity name.
        ds.Insert(FundCode, ChargeType, Date.Now, ServiceSecurityContext.Current.PrimaryIdentity.Name)
      End If
    End Sub

    Public Sub DelFundCharge(FundCode As String, ChargeType As String) Implements ISDFSystemService.DelFundCharge
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIOChargesChartTableAdapter
      ds.Connection = GetConnection()
      ' Unlike the insert audit, this entry holds only "Delete" joined to the charge type, with no
      ' fund code. Because it is written before the delete runs, it is logged even when no row
      ' matches.
      ClassAudit.AuditLog(ClassAudit.Category.Wizard, ds, "Delete", Nothing, New String() {"Delete" + ChargeType})
      ds.Delete(FundCode, ChargeType)
    End Sub

    Public Function GetChargesCode() As dsSDFSystem.BoDORDAVIOChargesCodeDataTable Implements ISDFSystemService.GetChargesCode
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIOChargesCodeTableAdapter
      ds.Connection = GetConnection()
      Dim dt As New dsSDFSystem.BoDORDAVIOChargesCodeDataTable
      ' Fills a new table through the adapter's Fill query instead of calling GetData as the other
      ' readers do. The result is the same kind of typed table.
      ds.Fill(dt)
      Return dt
    End Function

    Public Function GetInvestmentType() As dsSDFSystem.aaDORDAVIOInvestmentTypeSdfDataTable Implements ISDFSystemService.GetInvestmentType
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIOInvestmentTypeSdfTableAdapter
      Dim dt As New dsSDFSystem.aaDORDAVIOInvestmentTypeSdfDataTable
      ds.Connection = GetConnection()

      dt = ds.GetData
      Return dt
    End Function

    Public Function GetProductType() As dsSDFSystem.aaDORDAVIOProductTypeSdfDataTable Implements ISDFSystemService.GetProductType
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIOProductTypeSdfTableAdapter
      Dim dt As dsSDFSystem.aaDORDAVIOProductTypeSdfDataTable

      ds.Connection = GetConnection()
      dt = ds.GetData
      Return dt
    End Function

    Public Function GetProductTypeLookUp(v_sProductType As String, v_sTop As String) As paaDORDAVIOProductTypeSdfLookUpDataTable Implements ISDFSystemService.GetProductTypeLookUp
      ' Same LookUpCount handling as GetCorpTransactionLookup: an empty or non-numeric setting
      ' yields 0.
      Dim v_sLookUpTop As Integer = Val(RiskkUtility.GetSetting(g_CompanyID, "LookUpCount"))
      Dim ds As New dsSDFSystemTableAdapters.paaDORDAVIOProductTypeSdfLookUpTableAdapter
      Dim dt As dsSDFSystem.paaDORDAVIOProductTypeSdfLookUpDataTable

      ds.Connection = GetConnection()
      ' The count is appended only to a non-empty v_sTop, for example "TOP" with a count of 20
      ' becomes "TOP 20".
      If v_sTop <> "" Then v_sTop = v_sTop + " " + CStr(v_sLookUpTop)
      dt = ds.GetDataforLookUp(v_sProductType, v_sTop)
      Return dt
    End Function

    Public Sub DBEventLog(ByVal v_sEventType As String, ByVal v_sEventPC As String, ByVal v_sEventDesc As String, ByVal v_sMethod As String, ByVal v_sEventNum As String, ByVal v_sSource As String) Implements ISDFSystemService.DBEventLog
      ' Uses a new ClassSystem instance, while the other ClassSystem calls below go through shared
      ' members.
      Dim cls As New ClassSystem
      cls.DBEventLog(v_sEventType, v_sEventPC, v_sEventDesc, v_sMethod, v_sEventNum, v_sSource)
    End Sub

    Public Function GetBoDORDAVIODiminutionPctTrnByDate(v_dtDiminutionDate As Date) As dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable Implements ISDFSystemService.GetBoDORDAVIODiminutionPctTrnByDate
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIODiminutionPctTrnTableAdapter
      Dim dt As dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable

      ds.Connection = GetConnection()
      dt = ds.GetDataByDate(v_dtDiminutionDate)
      Return dt
    End Function

    ''' <summary>
    ''' The filter values go to the adapter in the order date, agency, stage, secured, rank.
    ''' </summary>
    Public Function GetBoDORDAVIODiminutionPctTrnByDateStock(v_dtDiminutionDate As Date, v_sAgency As String, v_sStage As Integer, v_sSecured As Integer, v_sRank As Double) As dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable Implements ISDFSystemService.GetBoDORDAVIODiminutionPctTrnByDateStock
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIODiminutionPctTrnTableAdapter
      Dim dt As dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable

      ds.Connection = GetConnection()
      dt = ds.GetDataByDateAgencyStageSecuredRank(v_dtDiminutionDate, v_sAgency, v_sStage, v_sSecured, v_sRank)
      Return dt
    End Function

    Public Sub UpdateBoDORDAVIODiminutionPctTrn(v_DT As dsSDFSystem.BoDORDAVIODiminutionPctTrnDataTable) Implements ISDFSystemService.UpdateBoDORDAVIODiminutionPctTrn
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIODiminutionPctTrnTableAdapter
      ds.Connection = GetConnection()
      ' Audits the whole incoming table with an empty action string before saving. Update then
      ' applies each row according to its RowState (added, modified or deleted), so unchanged rows
      ' are not written.
      ClassAudit.AuditLog(ClassAudit.Category.Setting, ds, "", v_DT, Nothing)
      ds.Update(v_DT)
    End Sub

    Public Function GetNotificationByU_ID(v_sU_ID As String) As dsSDFSystem.aaDORDAVIONotificationDataTable Implements ISDFSystemService.GetNotificationByU_ID
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIONotificationTableAdapter
      ds.Connection = GetConnection()
      Return ds.GetDataByU_ID(v_sU_ID)
    End Function

    Public Sub UpdateaaDORDAVIONotification(v_DT As dsSDFSystem.aaDORDAVIONotificationDataTable) Implements ISDFSystemService.UpdateaaDORDAVIONotification
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIONotificationTableAdapter
      ds.Connection = GetConnection()
      ' No audit call here, unlike UpdateBoDORDAVIODiminutionPctTrn.
      ds.Update(v_DT)
    End Sub
    Public Sub GenerateNotification(v_sUser As String, v_sTitle As String, v_sMessage As String) Implements ISDFSystemService.GenerateNotification
      ' Sends the notification to one user. GenerateNotificationGroup below targets everyone tied
      ' to a function.
      ClassSystem.GenerateNotification(v_sUser, v_sTitle, v_sMessage)
    End Sub
    Public Sub GenerateNotificationGroup(v_sFunction As String, v_sTitle As String, v_sMessage As String) Implements ISDFSystemService.GenerateNotificationGroup
      ClassSystem.GenerateNotificationGroupByFunction(v_sFunction, v_sTitle, v_sMessage)
    End Sub

    Public Function GetaaDORDAVIONotification_FunctionRolePdf() As dsSDFSystem.aaDORDAVIONotification_FunctionRolePdfDataTable Implements ISDFSystemService.GetaaDORDAVIONotification_FunctionRolePdf
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIONotification_FunctionRolePdfTableAdapter
      ds.Connection = GetConnection()
      Return ds.GetData
    End Function

    Public Function GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(v_sFunction As String, v_sRole As String) As dsSDFSystem.aaDORDAVIONotification_FunctionRolePdfDataTable Implements ISDFSystemService.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIONotification_FunctionRolePdfTableAdapter
      ds.Connection = GetConnection()
      ' Returns only the rows matching both the function and the role given.
      Return ds.GetDataByFunctionRole(v_sFunction, v_sRole)
    End Function

    Public Sub UpdateaaDORDAVIONotification_FunctionRolePdf(v_DT As dsSDFSystem.aaDORDAVIONotification_FunctionRolePdfDataTable) Implements ISDFSystemService.UpdateaaDORDAVIONotification_FunctionRolePdf
      Dim ds As New dsSDFSystemTableAdapters.aaDORDAVIONotification_FunctionRolePdfTableAdapter
      ds.Connection = GetConnection()
      ' Saves the caller's edits by RowState, the same way as the other Update methods.
      ds.Update(v_DT)
    End Sub

    Public Function GetBoDORDAVIORollPendingList() As BoDORDAVIORollPendingListDataTable Implements ISDFSystemService.GetBoDORDAVIORollPendingList
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIORollPendingListTableAdapter
      ds.Connection = GetConnection()
      Return ds.GetData
    End Function

    Public Sub DeleteBoDORDAVIORollPendingListByKeyStartDate(v_iRollIndex As Integer, v_sFundCode As String, v_sStockCode As String, v_dtRollStartDate As Date, v_bFundGrp As Boolean) Implements ISDFSystemService.DeleteBoDORDAVIORollPendingListByKeyStartDate
      ' Removal needs the roll index, fund code, stock code, start date and the fund-group flag.
      ' The deletion rules live in ClassSystem.
      Call ClassSystem.DeleteBoDORDAVIORollPendingListByKeyStartDate(v_iRollIndex, v_sFundCode, v_sStockCode, v_dtRollStartDate, v_bFundGrp)
    End Sub

    Public Function GetBoDORDAVIORollPendingListCount() As Integer Implements ISDFSystemService.GetBoDORDAVIORollPendingListCount
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIORollPendingListTableAdapter
      ds.Connection = GetConnection()
      ' Returns only a total from the adapter's count query. GetBoDORDAVIORollPendingList returns
      ' the rows themselves.
      Return ds.GetTotalRollPendingCount
    End Function

    Public Function GetBoDORDAVIORollPendingListByKey(v_iRollIndex As Integer, v_sFundCode As String, v_sStockCode As String) As BoDORDAVIORollPendingListDataTable Implements ISDFSystemService.GetBoDORDAVIORollPendingListByKey
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIORollPendingListTableAdapter
      ds.Connection = GetConnection()
      ' The key is roll index, fund code and stock code. There is no start date here, so it can
      ' return several rows that differ only by start date.
      Return ds.GetDataByKey(v_iRollIndex, v_sFundCode, v_sStockCode)
    End Function

    Public Sub AddBoDORDAVIORollPendingList(v_iRollIndex As Integer, v_sFundCode As String, v_sStockCode As String, v_dtRollStartDate As Date, v_sTriggerFrom As String, Optional v_sUserDefinetType As String = "") Implements ISDFSystemService.AddBoDORDAVIORollPendingList
      ' A caller that omits v_sUserDefinetType passes an empty string, which is forwarded
      ' unchanged.
      Call ClassSystem.AddBoDORDAVIORollPendingList(v_iRollIndex, v_sFundCode, v_sStockCode, v_dtRollStartDate, v_sTriggerFrom, v_sUserDefinetType)
    End Sub

    Public Function GetBoDORDAVIORollPendingListView() As BoDORDAVIORollPendingListViewDataTable Implements ISDFSystemService.GetBoDORDAVIORollPendingListView
      Dim ds As New dsSDFSystemTableAdapters.BoDORDAVIORollPendingListViewTableAdapter
      ds.Connection = GetConnection()
      ' Reads the view table, kept apart from the raw pending-list table read by
      ' GetBoDORDAVIORollPendingList.
      Return ds.GetData
    End Function

    Public Sub RollPendingList(ByRef r_sMesg As String, v_sFundCode As String, v_sStockCode As String) Implements ISDFSystemService.RollPendingList
      ' r_sMesg is ByRef, so any message ClassGenRoll.RollPendingList sets on it reaches the
      ' caller.
      Call ClassGenRoll.RollPendingList(r_sMesg, v_sFundCode, v_sStockCode)
    End Sub
  End Class
End Namespace
